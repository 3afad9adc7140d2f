' Fills the form with a PDF viewer and an equal-sized cover panel. On load it opens a frmOperation
' and gives it references to this form and the viewer so it can drive them.
Imports System.Windows.Forms
Imports System.Windows.Forms.Integration
Imports System.Windows.Controls

Public Class fileviewInfo
    Property fileName As String
    Property zoom As Decimal
    ''' <summary>
    ''' Only the file name is shown, so any list holding these items displays just the name.
    ''' </summary>
    Overrides Function ToString() As String
        Return String.Format("{0}", fileName)
    End Function
End Class

Public Class frmView
    Dim frmOperation As frmOperation
    Dim loaded As Boolean = False
    ''' <summary>
    ''' Keeps the last value passed to SetZoom and starts at 100.
    ''' </summary>
    Dim zoom As Single = 100
    Private Sub frmView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        frmOperation = New frmOperation
        frmOperation.frmView = Me
        frmOperation.axPDF = AxAcroPDF1
        frmOperation.Show()
        AxAcroPDF1.Top = 0
        AxAcroPDF1.Left = 0

        pnlCover.Top = 0
        pnlCover.Left = 0
    End Sub

    ''' <summary>
    ''' Keeps the viewer and cover panel matching the form's size after each resize.
    ''' </summary>
    Private Sub frmView_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        AxAcroPDF1.Top = 0
        AxAcroPDF1.Left = 0
        AxAcroPDF1.Size = Me.Size
        pnlCover.Size = Me.Size
    End Sub

    Public Sub LoadFile(fileName As String)
        loaded = True
        AxAcroPDF1.LoadFile(fileName)
        AxAcroPDF1.Visible = True
    End Sub

    Public Sub SetZoom(zoom As Single)
        Me.zoom = zoom
        AxAcroPDF1.setZoom(zoom)
    End Sub

End Class
