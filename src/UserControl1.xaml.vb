' Wraps media element me1 so callers can load a video from a path, start or stop it, and keep it
' sized to this control.
Imports System.Windows
Imports System.Windows.Controls

Public Class UserControl1
    Public Sub SetFile(FileName As String)
        ' New Uri needs an absolute path; a relative one throws.
        me1.Source = New Uri(FileName)
        ' Calling Stop straight after Play leaves the newly set video stopped until PlayVideo is
        ' called.
        me1.Play()
        me1.Stop()
    End Sub
    Public Sub PlayVideo()
        me1.Play()
    End Sub
    Public Sub StopVideo()
        me1.Stop()
    End Sub

    Private Sub UserControl_SizeChanged(sender As Object, e As SizeChangedEventArgs)
        Me.me1.Height = Me.Height
        Me.me1.Width = Me.Width
    End Sub

End Class
