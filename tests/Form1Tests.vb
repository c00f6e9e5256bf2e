''' <summary>
''' Drives Form1 through its default instance. One test shows the form and checks its caption, four
''' buttons, background image and icon. The other clicks one job's button and pumps messages until
''' that job's timer disables itself, then checks the bar and counts the forms closed. A helper
''' timer closes any other open form every 50 ms so nothing blocks the wait.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartOpensForm1WithItsButtonsAndResources()
        Dim form = NotHot_Graphic.My.MyProject.Forms.Form1
        form.Show()
        Try
            Assert.True(form.Visible)
            Assert.Equal("NotHot Graphic", form.Text)
            Assert.Equal(4, form.Controls.OfType(Of Button)().Count())
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.Icon)
        Finally
            form.Close()
        End Try
    End Sub

    ' Each job: its button starts its timer, which fills its bar, stops at Maximum and shows one box.
    ' stepsLeft 0 is a click on a full bar: the box shows again on the first tick.
    <Theory>
    <InlineData(1, 1)>
    <InlineData(2, 1)>
    <InlineData(3, 1)>
    <InlineData(4, 1)>
    <InlineData(1, 0)>
    Public Sub ButtonFillsItsBarThenStopsAndShowsItsMessageOnce(job As Integer, stepsLeft As Integer)
        Dim form = NotHot_Graphic.My.MyProject.Forms.Form1
        ' Job 1 to 4 indexes Timer1 to Timer4, so job must be 1-based.
        Dim timer = {form.Timer1, form.Timer2, form.Timer3, form.Timer4}(job - 1)
        Dim bar = DirectCast(form.Controls("ProgressBar" & job), ProgressBar)
        Dim boxes = 0
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                        box.Close()
                                        boxes += 1
                                    Next
                                End Sub
        form.Show()
        ' With Maximum 100 and stepsLeft 1, Value starts at 99.
        bar.Value = bar.Maximum - stepsLeft
        closer.Start()
        Try
            DirectCast(form.Controls("Button" & job), Button).PerformClick()
            ' The deadline stops the wait if the timer never turns off, so the assert below fails
            ' instead of hanging.
            Dim deadline = Date.Now.AddSeconds(10)
            While timer.Enabled AndAlso Date.Now < deadline
                ' WinForms timers tick only through the message loop, so DoEvents lets both the
                ' job's timer and the closer run here.
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            End While
            Assert.False(timer.Enabled)
            Assert.Equal(bar.Maximum, bar.Value)
            ' Exactly one other form must have been closed by the closer.
            Assert.Equal(1, boxes)
        Finally
            closer.Dispose()
            form.Close()
        End Try
    End Sub
End Class
