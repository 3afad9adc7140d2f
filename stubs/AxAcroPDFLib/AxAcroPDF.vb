' Stand-in for the Windows Forms wrapper of Adobe Reader's ActiveX control, which can't be had here
' (no Adobe Reader, no COM). It renders no PDF: it keeps the file name, zoom and page it was given
' and draws them as one line of text on itself. On Windows, reference the real control's wrapper instead.
Public Class AxAcroPDF
    Inherits Control
    Implements ISupportInitialize

    Dim fileName As String = ""
    Dim zoom As Single = 100
    Dim page As Integer = 1

    Public Property OcxState As AxHost.State

    Public Function LoadFile(fileName As String) As Boolean
        Me.fileName = fileName
        page = 1
        Invalidate()
        Return True
    End Function

    Public Sub setZoom(percent As Single)
        zoom = percent
        Invalidate()
    End Sub

    Public Sub gotoNextPage()
        page += 1
        Invalidate()
    End Sub

    Public Sub gotoPreviousPage()
        page = Math.Max(1, page - 1)
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        TextRenderer.DrawText(e.Graphics, String.Format("{0}  {1}%  page {2}", fileName, zoom, page), Font, Point.Empty, ForeColor)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
