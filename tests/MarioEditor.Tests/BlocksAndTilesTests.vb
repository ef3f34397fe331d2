Public Class BlocksAndTilesTests
    Sub New()
        NewMainWindow()
    End Sub

    <Fact>
    Sub TheWindowShowsTheBlocksAndHandsAClickedOneToTheMainWindow()
        ' block-K is K pixels wide, so each button's image tells which file it came from.
        For K As Integer = 1 To 359
            MakeGif("block/block-" & K & ".gif", K, 1)
        Next
        Shown.Button1.PerformClick()
        Dim window As BlocksAndTiles = Global.MarioEditor.My.MyProject.Forms.BlocksAndTiles
        Assert.Equal(1, window.Button343.Image.Width)
        Assert.Equal(359, window.Button701.Image.Width)
        window.Button344.PerformClick()
        Assert.Equal(2, Main.TB.Image.Width)
        Assert.Equal(New Size(32, 32), Main.TBm.Image.Size)
        Assert.Equal(New Size(32, 32), Main.PictureBox1.Image.Size)
    End Sub
End Class
