''' <summary>
''' Drives the background picker through NumericUpDown1 of a fresh main window and checks what
''' GetBGO leaves in Backgrounds and on the form. Setting Value raises ValueChanged at once, so each
''' assertion sees that pick's result, and the GIFs must be written before the pick that reads them.
''' </summary>
Public Class BackgroundTests
    Sub New()
        ' A new default Form2 for each test keeps an earlier test's SelectedBGO or brushes from
        ' leaking in.
        NewMainWindow()
    End Sub

    <Fact>
    Sub PickingObject2LoadsItsSizeSpriteAndMask()
        MakeGif("background/background-7.gif", 5, 3)
        MakeGif("background/background-7m.gif", 4, 2)
        Main.NumericUpDown1.Value = 2
        ' The size comes from the object number, not from the file, so a 5 by 3 sprite still gives
        ' 256 by 128.
        Assert.Equal(256, Backgrounds.BGOW)
        Assert.Equal(128, Backgrounds.BGOH)
        Assert.Equal(5, Main.TB.Image.Width)
        Assert.Equal(4, Main.TBm.Image.Width)
        Assert.Equal(New Size(256, 128), Main.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Sub AnObjectWithoutMaskGetsTheBlankMask()
        MakeGif("background/background-64.gif", 6, 6)
        Main.NumericUpDown1.Value = 12
        Assert.Equal(New Size(32, 32), Main.TBm.Image.Size)
        Assert.Equal(0, CType(Main.TBm.Image, Bitmap).GetPixel(0, 0).A)
        Assert.Equal(6, Main.TB.Image.Width)
        Assert.Equal(New Size(96, 96), Main.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Sub Object100HasItsOwnFrameCountWhateverWasPickedBefore()
        MakeGif("background/background-159.gif", 1, 1)
        MakeGif("background/background-159m.gif", 1, 1)
        MakeGif("background/background-19.gif", 1, 1)
        MakeGif("background/background-19m.gif", 1, 1)
        ' Object 79 has 8 frames.
        Main.NumericUpDown1.Value = 79
        ' Picking 79 first leaves its eight frames in TotalFrames, so this pick must overwrite
        ' them with 4.
        Main.NumericUpDown1.Value = 100
        Assert.True(Backgrounds.Animated)
        Assert.Equal(4, Backgrounds.TotalFrames)
    End Sub

    <Fact>
    Sub AMissingSpriteThrowsAndKeepsTheBrushes()
        MakeGif("background/background-7.gif", 5, 3)
        MakeGif("background/background-7m.gif", 4, 2)
        Main.NumericUpDown1.Value = 2
        Dim tb As TextureBrush = Main.TB
        Dim tbm As TextureBrush = Main.TBm
        ' Object 3 is background-2.gif, which no test makes.
        Assert.Throws(Of IO.FileNotFoundException)(Sub() Main.NumericUpDown1.Value = 3)
        Assert.Same(tb, Main.TB)
        Assert.Same(tbm, Main.TBm)
    End Sub
End Class
