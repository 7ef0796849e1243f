' Wires the form's buttons to its dialogs and runs a small progress-bar demo. Each dialog button
' shows its matching common dialog modally, and CloseThis closes the form. On load, four of the
' progress bars have their window handles passed with numeric IDs to
' Module1.SkinPPObj.SetWindowResID. Each StartAni click then advances five bars through
' ProgressStep.
Imports System.ComponentModel

Partial Public Class AllControls
    Inherits System.Windows.Forms.Form
    
#Region "Controls of Common Dialogs"

    Private Sub CloseThis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseThis.Click
        Me.Close()
    End Sub
    Private Sub openFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles openFileDialog1.FileOk

    End Sub

    Private Sub OpenFileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileDialog.Click
        ' The dialog result is discarded, so nothing here reads the chosen file; the same applies
        ' to the other dialog buttons below.
        Me.openFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveFileDialog.Click
        Me.saveFileDialog1.ShowDialog()
    End Sub

    Private Sub FolderBrowserDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog.Click
        Me.folderBrowserDialog1.ShowDialog()
    End Sub

    Private Sub FontDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontDialog.Click
        Me.fontDialog1.ShowDialog()
    End Sub

    Private Sub ColorDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorDialog.Click
        Me.colorDialog1.ShowDialog()
    End Sub

    Private Sub PrintPreviewDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewDialog.Click
        Me.printPreviewDialog1.ShowDialog()
    End Sub

#End Region

#Region "Controls of ProgresBar"
    ''' <summary>
    ''' Advances the bar by 10 and clamps it at Maximum. A full bar restarts from 0, so with Maximum
    ''' 100 the values run 95, then 100, then 10.
    ''' </summary>
    Private Sub ProgressStep(ByRef progress As ProgressBar)
        Dim old As Integer = progress.Value
        If (progress.Value >= progress.Maximum) Then
            progress.Value = 0
            old = 0
        End If

        ' The clamp is needed because ProgressBar throws ArgumentOutOfRangeException when Value is
        ' set above Maximum.
        If (old + 10 > progress.Maximum) Then
            progress.Value = progress.Maximum
        Else
            progress.Value = old + 10
        End If
    End Sub
    Private Sub AllControls_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each handle is narrowed to Int32 before the call.
        Module1.SkinPPObj.SetWindowResID(Me.ColorProgress.Handle.ToInt32(), 100)
        Module1.SkinPPObj.SetWindowResID(Me.ShowTextProgressColor.Handle.ToInt32(), 101)
        Module1.SkinPPObj.SetWindowResID(Me.SmoothProgress.Handle.ToInt32(), 104)
        Module1.SkinPPObj.SetWindowResID(Me.ShowTextProgressImage.Handle.ToInt32(), 105)
    End Sub
    Private Sub StartAni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartAni.Click
        Me.ProgressStep(Me.ColorProgress)
        Me.ProgressStep(Me.ShowTextProgressColor)
        Me.ProgressStep(Me.SmoothProgress)
        Me.ProgressStep(Me.ShowTextProgressImage)
        ' SubsectionProgress is stepped here but has no ID set in AllControls_Load.
        Me.ProgressStep(Me.SubsectionProgress)
    End Sub
#End Region

#Region " Controls collection "
    Private WithEvents Column5 As System.Windows.Forms.DataGridViewCheckBoxColumn
#End Region

End Class
