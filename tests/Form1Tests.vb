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
End Class
