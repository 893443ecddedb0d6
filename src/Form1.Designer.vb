<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox1.Location = New System.Drawing.Point(1, 2)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(976, 54)
        Me.TextBox1.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(723, 566)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(254, 20)
        Me.TextBox2.TabIndex = 17
        Me.TextBox2.Text = "Yapımcı:Deniz Kayacan"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(723, 608)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(254, 20)
        Me.TextBox3.TabIndex = 18
        Me.TextBox3.Text = "Sürüm:2.00"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(342, 90)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(164, 21)
        Me.TextBox4.TabIndex = 19
        Me.TextBox4.Text = "NE MUTLU TÜRK'ÜM DİYENE"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.DALGALI_TR
        Me.PictureBox1.Location = New System.Drawing.Point(977, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(394, 752)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'Button16
        '
        Me.Button16.BackgroundImage = My.Resources.Resources.OSMANLI_İMPARATORLUĞU
        Me.Button16.Location = New System.Drawing.Point(474, 561)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(255, 193)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "Osmanlı İmparatorluğu"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackgroundImage = My.Resources.Resources.TİMUR_DEVLETİ
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Button15.Location = New System.Drawing.Point(259, 573)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(221, 161)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "Timur İmparatorluğu"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackgroundImage = My.Resources.Resources.BABÜR_İMPARATORLUĞU
        Me.Button14.Location = New System.Drawing.Point(1, 565)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(263, 196)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "Babür İmparatorluğu"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackgroundImage = My.Resources.Resources.ALTINORDA
        Me.Button13.Location = New System.Drawing.Point(760, 445)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(232, 122)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "Altınorda Hanlığı"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackgroundImage = My.Resources.Resources.HAREZMŞAHLAR
        Me.Button12.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Button12.Location = New System.Drawing.Point(639, 445)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(125, 122)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "Harezmşahlar"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackgroundImage = My.Resources.Resources.BÜYÜK_SELÇUKLU_İMPARATORLUĞU
        Me.Button11.Location = New System.Drawing.Point(490, 445)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(151, 122)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "Büyük Selçuklu İmparatorluğu"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackgroundImage = My.Resources.Resources.GAZNELİLER
        Me.Button10.Location = New System.Drawing.Point(259, 420)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(235, 161)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "Gazneliler"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = My.Resources.Resources.KARAHANLILAR
        Me.Button9.Location = New System.Drawing.Point(1, 434)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(263, 133)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "Karahanlılar"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackgroundImage = My.Resources.Resources.HAZAR_DEVLETİ
        Me.Button8.Location = New System.Drawing.Point(749, 280)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(243, 171)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "Hazar Devleti"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackgroundImage = My.Resources.Resources.AVAR_KAĞANLIĞI
        Me.Button7.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Button7.Location = New System.Drawing.Point(490, 280)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(264, 171)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "Avar Kağanlığı"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.UYGUR
        Me.Button6.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button6.Location = New System.Drawing.Point(259, 280)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(247, 148)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Uygur Devlei"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = My.Resources.Resources.Oyunumuz_ARKA_PLAN
        Me.Button5.Location = New System.Drawing.Point(-13, 295)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(277, 140)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Göktürk Kağanlığı"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = My.Resources.Resources.AK_HUN
        Me.Button4.Location = New System.Drawing.Point(749, 141)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(243, 145)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Akhun Devleti"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = My.Resources.Resources.BATI_HUN
        Me.Button3.Location = New System.Drawing.Point(500, 141)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(248, 145)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Avrupa Hun İmparatorluğu"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.BATI_HUN
        Me.Button2.Location = New System.Drawing.Point(259, 141)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(247, 145)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Batı Hun İmparatorluğu"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.ASYA_HUN_DEVLETİ
        Me.Button1.Location = New System.Drawing.Point(-13, 144)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(277, 159)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Asya Hun Devleti"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(723, 654)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(254, 20)
        Me.TextBox5.TabIndex = 21
        Me.TextBox5.Text = "Çıkış Tarihi:2020"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(857, 90)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(120, 49)
        Me.AxWindowsMediaPlayer1.TabIndex = 22
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 749)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "16 TÜRK DEVLETİ 2.00"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
End Class
