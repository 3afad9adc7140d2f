<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOperation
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
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnPrevious = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.nudZoom = New System.Windows.Forms.NumericUpDown()
        Me.lstFiles = New System.Windows.Forms.ListBox()
        Me.ofdFiles = New System.Windows.Forms.OpenFileDialog()
        CType(Me.nudZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(12, 12)
        Me.btnAdd.Text = "Add"
        '
        'btnPrevious
        '
        Me.btnPrevious.Location = New System.Drawing.Point(93, 12)
        Me.btnPrevious.Text = "Previous"
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(174, 12)
        Me.btnNext.Text = "Next"
        '
        'btnPlay
        '
        Me.btnPlay.Location = New System.Drawing.Point(12, 41)
        Me.btnPlay.Text = "Play"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(93, 41)
        Me.btnStop.Text = "Stop"
        '
        'nudZoom
        '
        Me.nudZoom.Location = New System.Drawing.Point(174, 42)
        Me.nudZoom.Maximum = New Decimal(1000)
        Me.nudZoom.Minimum = New Decimal(10)
        Me.nudZoom.Value = New Decimal(100)
        '
        'lstFiles
        '
        Me.lstFiles.Location = New System.Drawing.Point(12, 70)
        Me.lstFiles.Size = New System.Drawing.Size(276, 250)
        '
        'ofdFiles
        '
        Me.ofdFiles.Multiselect = True
        '
        'frmOperation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 330)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPlay)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.nudZoom)
        Me.Controls.Add(Me.lstFiles)
        Me.Name = "frmOperation"
        Me.Text = "Operation"
        CType(Me.nudZoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAdd As Button
    Friend WithEvents btnPrevious As Button
    Friend WithEvents btnNext As Button
    Friend WithEvents btnPlay As Button
    Friend WithEvents btnStop As Button
    Friend WithEvents nudZoom As NumericUpDown
    Friend WithEvents lstFiles As ListBox
    Friend WithEvents ofdFiles As OpenFileDialog
End Class
