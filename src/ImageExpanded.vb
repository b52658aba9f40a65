''' <summary>
''' Shows an image as the Picture control's background, with buttons that switch its layout, and
''' returns to Main when closed. Clicking the picture or the close button both close the form.
''' </summary>
Public Class ImageExpanded

    Private Sub Picture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picture.Click
        Close()
        Main.BringToFront()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
        Main.BringToFront()
    End Sub

    Private Sub cmdZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdZoom.Click
        ' Zoom scales the image to fit while keeping its aspect ratio.
        Picture.BackgroundImageLayout = ImageLayout.Zoom
    End Sub

    Private Sub cmdCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCenter.Click
        Picture.BackgroundImageLayout = ImageLayout.Center
    End Sub

    Private Sub cmdTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTile.Click
        Picture.BackgroundImageLayout = ImageLayout.Tile
    End Sub

    Private Sub cmdStretch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStretch.Click
        ' Stretch fills the control and ignores the aspect ratio.
        Picture.BackgroundImageLayout = ImageLayout.Stretch
    End Sub

End Class
