Public Class AppTests

    Private Shared Function Images() As Bitmap()
        Return {Global.My.Resources._5614_256x256x32, Global.My.Resources.blue_orb, Global.My.Resources.BombOrb,
                Global.My.Resources.flying_saucer3, Global.My.Resources.Gold_Orb_by_niccey,
                Global.My.Resources.Purple_WhiteOrb, Global.My.Resources.red_orb_by_akiranyo_d228g2k}
    End Function

    <Fact>
    Public Sub EveryImageOfMyResourcesLoads()
        Assert.All(Images(), Sub(image) Assert.NotNull(image))
    End Sub

End Class
