''' <summary>
''' Showing the form raises its Load event, which fills the panel; the test then requires exactly
''' one FlowLayoutPanel directly on the form, holding seven PictureBoxes, each with an image.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ShowsTheSevenPictures()
        Using form As New Form1()
            form.Show()
            Dim pictures = form.Controls.OfType(Of FlowLayoutPanel)().Single().Controls.OfType(Of PictureBox)().ToList()
            Assert.Equal(7, pictures.Count)
            Assert.All(pictures, Sub(picture) Assert.NotNull(picture.Image))
        End Using
    End Sub
End Class
