''' <summary>
''' xUnit tests that the seven My.Resources bitmaps load, and that a shown Form1 is titled
''' OriginalSpaceGame and holds PictureBoxes showing exactly those images, each inside its client
''' area.
''' </summary>
Public Class AppTests

    Private Shared Function Images() As Bitmap()
        Return {Global.My.Resources._5614_256x256x32, Global.My.Resources.blue_orb, Global.My.Resources.BombOrb,
                Global.My.Resources.flying_saucer3, Global.My.Resources.Gold_Orb_by_niccey,
                Global.My.Resources.Purple_WhiteOrb, Global.My.Resources.red_orb_by_akiranyo_d228g2k}
    End Function

    Private Shared Function Encoded(images As IEnumerable(Of Image)) As IEnumerable(Of String)
        Dim converter As New ImageConverter()
        ' Compares images by their Base64-encoded bytes, sorted so that the order of boxes in
        ' Controls doesn't matter, while duplicate or missing images still fail.
        Return images.Select(Function(image) Convert.ToBase64String(CType(converter.ConvertTo(image, GetType(Byte())), Byte()))).OrderBy(Function(text) text)
    End Function

    <Fact>
    Public Sub EveryImageOfMyResourcesLoads()
        Assert.All(Images(), Sub(image) Assert.NotNull(image))
    End Sub

    <Fact>
    Public Sub Form1ShowsTheSevenImages()
        Using form As New Form1()
            form.Show()
            Assert.Equal("OriginalSpaceGame", form.Text)
            Dim boxes = form.Controls.OfType(Of PictureBox)().ToList()
            Assert.Equal(Encoded(Images()), Encoded(boxes.Select(Function(box) box.Image)))
            Assert.All(boxes, Sub(box) Assert.True(form.ClientRectangle.Contains(box.Bounds)))
        End Using
    End Sub
End Class
