' Stand-in for the Windows Media Player ActiveX control (AxWMPLib), which needs COM and is not on this
' machine. A plain Control with only the members Form1.Designer.vb calls; nothing in the program sets a
' media URL, so it plays nothing.
Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
