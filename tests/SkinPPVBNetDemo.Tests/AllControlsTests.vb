''' <summary>
''' Each test shows a real AllControls through ShowForm, drives it by its public controls and checks
''' the result. The progress-bar checks read back, through the shared Module1.SkinPPObj, the
''' resource ID stored for each bar's window handle. That engine lives for the whole run, so every
''' test sees the IDs from every earlier load.
''' </summary>
Public Class AllControlsTests
    ''' <summary>Shows a real AllControls on the display, so that its Load handler runs.</summary>
    Private Shared Function ShowForm() As AllControls
        Dim form As New AllControls()
        form.Show()
        ' Pumps the queued window messages so the form has finished showing before any test reads
        ' it.
        Application.DoEvents()
        Return form
    End Function

    <Fact>
    Public Sub LoadHandsFourProgressBarsToTheSkinEngine()
        Using form = ShowForm()
            Dim skin = Module1.SkinPPObj
            Assert.Equal(100, skin.GetWindowResID(form.ColorProgress.Handle.ToInt32()))
            Assert.Equal(101, skin.GetWindowResID(form.ShowTextProgressColor.Handle.ToInt32()))
            Assert.Equal(104, skin.GetWindowResID(form.SmoothProgress.Handle.ToInt32()))
            Assert.Equal(105, skin.GetWindowResID(form.ShowTextProgressImage.Handle.ToInt32()))
            ' Zero is what GetWindowResID returns for a handle that never had an ID set, so this
            ' bar was not handed to the engine.
            Assert.Equal(0, skin.GetWindowResID(form.SubsectionProgress.Handle.ToInt32()))
            Assert.NotNull(form.PictureBox.Image)
            Assert.StartsWith("richTextBox1", form.richTextBox1.Text)
            Assert.StartsWith("richTextBox2", form.richTextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub StepProgressAddsTenRestartsAFullBarAndStopsAtMaximum()
        Using form = ShowForm()
            form.tabControl1.SelectedTab = form.Progresses1
            ' The bar starts at its maximum and is expected at 10 after one step, so a full bar
            ' restarts instead of passing its maximum.
            form.ShowTextProgressColor.Value = form.ShowTextProgressColor.Maximum
            ' Five short of maximum plus a step of ten is expected to stop at maximum, not to run
            ' five past it.
            form.SmoothProgress.Value = form.SmoothProgress.Maximum - 5
            form.StartAni.PerformClick()
            ' The other three bars start at the designer's 50.
            Assert.Equal(60, form.ColorProgress.Value)
            Assert.Equal(10, form.ShowTextProgressColor.Value)
            Assert.Equal(form.SmoothProgress.Maximum, form.SmoothProgress.Value)
            Assert.Equal(60, form.ShowTextProgressImage.Value)
            Assert.Equal(60, form.SubsectionProgress.Value)
        End Using
    End Sub

    <Fact>
    Public Sub EachCommonDialogButtonOpensItsDialog()
        Using form = ShowForm()
            form.tabControl1.SelectedTab = form.CommonDialogs
            Dim opened As Form = Nothing
            ' Runs inside the dialog's modal loop: notes the open dialog and closes it.
            Using closer As New Timer() With {.Interval = 200}
                AddHandler closer.Tick,
                    Sub()
                        For Each f As Form In Application.OpenForms
                            ' Skips the test's own form and any hidden form, so only the newly
                            ' opened dialog is caught.
                            If f IsNot form AndAlso f.Visible Then
                                opened = f
                                f.Close()
                                Exit For
                            End If
                        Next
                    End Sub
                closer.Start()
                Dim cases = {(form.OpenFileDialog, "Open"), (form.SaveFileDialog, "Save As"),
                             (form.FolderBrowserDialog, "Browse For Folder"), (form.FontDialog, "Font"),
                             (form.ColorDialog, "Color")}
                For Each c In cases
                    ' Resets the capture so a dialog caught for the previous button cannot satisfy
                    ' this one.
                    opened = Nothing
                    c.Item1.PerformClick()
                    ' If no dialog was caught, the null-conditional gives Nothing, so the
                    ' assertion fails instead of throwing.
                    Assert.Equal(c.Item2, opened?.Text)
                Next
                opened = Nothing
                form.PrintPreviewDialog.PerformClick()
                ' The print preview dialog is itself a Form, so the check compares the instance
                ' rather than a title.
                Assert.Same(form.printPreviewDialog1, opened)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheWindow()
        ' No Using block here, because the test expects the click to leave the form disposed.
        Dim form = ShowForm()
        form.CloseThis.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
