''' <summary>
''' Checks that a shown Form1 holds both resource texts and one picture box with an image for each
''' bitmap it loads.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ShownFormHoldsTextsAndOnePicturePerImage()
        Using form As New Global.TestShapeControl.Form1()
            ' Showing the form raises Load, which fills both controls.
            form.Show()
            ' Form1 joins the texts with vbCrLf, so removing CR lets the text match the LF-only
            ' constants.
            Dim text As String = form.TextBox1.Text.Replace(vbCr, "")
            Assert.Contains(ResourcesTests.HintsText, text)
            Assert.Contains(ResourcesTests.OptionsText, text)
            Dim pictures = form.FlowLayoutPanel1.Controls.OfType(Of System.Windows.Forms.PictureBox)().ToList()
            ' 18 equals the length of the bitmap array in Form1_Load.
            Assert.Equal(18, pictures.Count)
            Assert.All(pictures, Sub(picture) Assert.NotNull(picture.Image))
        End Using
    End Sub
End Class
