''' <summary>
''' Fills the form when it loads. The text box gets the hints text, a blank line, then the options
''' text. Each bitmap resource, in the array's order, becomes an auto-sized, bordered PictureBox in
''' the flow layout panel.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = Resources.Hints & vbCrLf & vbCrLf & Resources.Options
        ' The array holds 18 bitmaps, and Form1Tests expects exactly that many picture boxes.
        For Each image As Bitmap In New Bitmap() {Resources.butterfly, Resources.camshape, Resources.Eye_2_512, Resources.heart,
                Resources.lightning, Resources.pentagon, Resources.photo0, Resources.photo1, Resources.photo2, Resources.photo3,
                Resources.photo4, Resources.photo5, Resources.photo6, Resources.photo7, Resources.pokystar,
                Resources.Security_Camera_1, Resources.SIT_Redhill_Close_3_room_63sqm, Resources.star}
            FlowLayoutPanel1.Controls.Add(New PictureBox With {.Image = image, .SizeMode = PictureBoxSizeMode.AutoSize, .BorderStyle = BorderStyle.FixedSingle})
        Next
    End Sub
End Class
