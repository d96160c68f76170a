''' <summary>
''' On load, takes seven bitmaps from the project's embedded resources and adds each, in array
''' order, to FlowLayoutPanel1 as a PictureBox sized to fit its image.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Each picture As Bitmap In New Bitmap() {My.Resources._22, My.Resources._5456541, My.Resources.Counter_Strike, My.Resources.divider4, My.Resources.seanalanthomas_1334804007_89__Co3py_, My.Resources.warcraft, My.Resources.Xh7b_0Ai_EGrqjxZohKMlg}
            FlowLayoutPanel1.Controls.Add(New PictureBox With {.Image = picture, .SizeMode = PictureBoxSizeMode.AutoSize})
        Next
    End Sub
End Class
