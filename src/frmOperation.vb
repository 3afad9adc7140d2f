Public Class frmOperation
    Public frmView As frmView
    Public axPDF As AxAcroPDFLib.AxAcroPDF

    ''' <summary>
    ''' Puts frmView over the whole of the first screen that is not the primary one; with one
    ''' screen it stays as it is.
    ''' </summary>
    Private Sub frmOperation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each scr As Screen In Screen.AllScreens
            If Not scr.Primary Then
                frmView.Bounds = scr.Bounds
                Exit For
            End If
        Next
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If ofdFiles.ShowDialog() = DialogResult.OK Then
            For Each fileName As String In ofdFiles.FileNames
                lstFiles.Items.Add(New fileviewInfo With {.fileName = fileName, .zoom = 100})
            Next
        End If
    End Sub

    ''' <summary>
    ''' A .pdf item goes to the PDF control with its own zoom; any other file is a video, shown
    ''' on the cover over the PDF.
    ''' </summary>
    Private Sub lstFiles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstFiles.SelectedIndexChanged
        Dim info As fileviewInfo = lstFiles.SelectedItem
        If LCase(IO.Path.GetExtension(info.fileName)) = ".pdf" Then
            frmView.pnlCover.Visible = False
            frmView.LoadFile(info.fileName)
            nudZoom.Value = info.zoom
            frmView.SetZoom(info.zoom)
        Else
            frmView.UserControl11.SetFile(info.fileName)
            frmView.pnlCover.Visible = True
        End If
    End Sub

    Private Sub nudZoom_ValueChanged(sender As Object, e As EventArgs) Handles nudZoom.ValueChanged
        Dim info As fileviewInfo = lstFiles.SelectedItem
        If info Is Nothing Then Return
        info.zoom = nudZoom.Value
        frmView.SetZoom(nudZoom.Value)
    End Sub

    Private Sub btnPrevious_Click(sender As Object, e As EventArgs) Handles btnPrevious.Click
        axPDF.gotoPreviousPage()
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        axPDF.gotoNextPage()
    End Sub

    Private Sub btnPlay_Click(sender As Object, e As EventArgs) Handles btnPlay.Click
        frmView.UserControl11.PlayVideo()
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        frmView.UserControl11.StopVideo()
    End Sub

    ''' <summary>
    ''' frmView has no border and no control box, so closing this window is what ends the program.
    ''' </summary>
    Private Sub frmOperation_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        frmView.Close()
    End Sub
End Class
