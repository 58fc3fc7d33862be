''' <summary>
''' Workshop page; a click on a skin saves it as skin.png in the launcher's folder.
''' </summary>
Public Class Skins
    Private Sub PBSkin_Click(sender As Object, e As EventArgs) Handles PBSkin.Click, PBSkin1.Click, PBSkin2.Click, PBSkin3.Click, PBSkin4.Click, PBSkin5.Click, PBSkin6.Click
        CType(sender, PictureBox).Image.Save("skin.png", System.Drawing.Imaging.ImageFormat.Png)
    End Sub
End Class
