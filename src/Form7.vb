' Plays a Windows warning sound at full volume when the form loads, trying one media folder first
' and falling back to another folder if setting the first path raises an error.
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    Friend WithEvents WMP1 As AxWMPLib.AxWindowsMediaPlayer

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WMP1.settings.volume = 100
        ' An error while setting the first URL jumps to label 2, which tries the same file name
        ' under the other folder.
        On Error GoTo 2
        WMP1.URL = "C:\WINDOWS\Media\Windows XP Exclamation.wav"
        Exit Sub
        On Error Resume Next
2:      WMP1.URL = "C:\WINT\Media\Windows XP Exclamation.wav"
    End Sub

End Class
