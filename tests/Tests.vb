''' <summary>
''' Tests of the program's jobs, run under Mono and Xvfb. Prints "N passed, N failed" last and returns
''' non-zero on a failure.
''' </summary>
Module Tests
    ''' <summary>
    ''' Both counters are shared by every Check call, and Main reads them only after all tests have
    ''' run.
    ''' </summary>
    Private passed, failed As Integer

    <STAThread>
    Function Main() As Integer
        Check("the program's own start opens Form1 with its resources, empty box", AddressOf StartOpensForm1)
        Check("a click writes the clicked state's description over the whole box", AddressOf ClickWritesOwnDescription)
        Console.WriteLine($"{passed} passed, {failed} failed")
        ' The exit code is 0 only when no test failed.
        Return If(failed = 0, 0, 1)
    End Function

    Private Sub Check(name As String, test As Action)
        Try
            test()
            passed += 1
            Console.WriteLine("PASS " & name)
        Catch ex As Exception
            failed += 1
            ' GetBaseException unwraps the TargetInvocationException that reflection's Invoke puts
            ' around an exception thrown inside the program's Main.
            Console.WriteLine("FAIL " & name & ": " & ex.GetBaseException().Message)
        End Try
    End Sub

    Private Sub Expect(condition As Boolean, what As String)
        If Not condition Then Throw New Exception(what)
    End Sub

    ' Runs the program's Main, reads the main window once it is up, then closes it as a user would;
    ' Main must then return, having saved My.Settings.
    Private Sub StartOpensForm1()
        Dim title As String = Nothing, withArt As Integer, flag As Boolean, box As String = Nothing
        Dim readAndClose As EventHandler =
            Sub()
                ' Idle fires many times, so the title check makes the handler read only once, and
                ' it does nothing until a form is open.
                If title IsNot Nothing OrElse Application.OpenForms.Count = 0 Then Return
                Dim window = Application.OpenForms(0)
                title = window.Text
                withArt = window.Controls.OfType(Of Button)().Count(Function(b) b.BackgroundImage IsNot Nothing)
                flag = window.Controls.OfType(Of PictureBox)().Single().Image IsNot Nothing
                box = window.Controls("TextBox1").Text
                ' Closing the only open form ends the program's message loop, which lets the
                ' Invoke call below return.
                window.Close()
            End Sub
        ' The handler must be attached before Invoke, because the entry point blocks in its
        ' message loop until the window closes.
        AddHandler Application.Idle, readAndClose
        Try
            GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Finally
            ' Detaching in Finally keeps this handler off Idle for later tests, even if the
            ' program throws.
            RemoveHandler Application.Idle, readAndClose
        End Try
        Expect(title = "16 TÜRK DEVLETİ 2.00", "title: " & title)
        Expect(withArt = 16, "buttons with their image: " & withArt)
        Expect(flag, "the flag picture is missing")
        Expect(box = "", "TextBox1 before any click: " & box)
    End Sub

    Private Sub ClickWritesOwnDescription()
        Using window As New Form1()
            window.Show()
            Dim box = window.Controls("TextBox1")
            Dim click = Function(caption As String)
                            ' Single throws unless exactly one button has this caption, which
                            ' fails the test.
                            window.Controls.OfType(Of Button)().Single(Function(b) b.Text = caption).PerformClick()
                            Return box.Text
                        End Function
            ' Pre-filled text shows a click replaces the box's content rather than appending,
            ' since each result must start with the description.
            box.Text = "typed by the user"
            Expect(click("Altınorda Hanlığı").StartsWith(" 1227-1502 yılları"), "Altınorda Hanlığı: " & box.Text)
            Expect(click("Timur İmparatorluğu").StartsWith(" 1370-1507 yılları"), "Timur İmparatorluğu: " & box.Text)
            Expect(click("Osmanlı İmparatorluğu").StartsWith(" 1299'da Söğüt"), "Osmanlı İmparatorluğu: " & box.Text)
        End Using
    End Sub
End Module
