''' <summary>
''' Shows a window titled PO_SPEL that reloads saved settings and lays six resource bitmaps out in
''' one flow panel.
''' </summary>
Public Class Form1
    Inherits Form

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Text = "PO_SPEL"
        AutoSize = True
        My.Settings.Reload()
        Dim images As Bitmap() = {My.Resources.bomb, My.Resources.BOMBO, My.Resources.Porky, My.Resources.Texture_4, My.Resources.thCA6LOOIH, My.Resources.Waterlelies}
        Dim panel As New FlowLayoutPanel With {.AutoSize = True}
        For Each image As Bitmap In images
            ' AutoSize on each box, the panel and the form lets the window grow to fit every
            ' image.
            panel.Controls.Add(New PictureBox With {.Image = image, .SizeMode = PictureBoxSizeMode.AutoSize})
        Next
        Controls.Add(panel)
    End Sub
End Class
