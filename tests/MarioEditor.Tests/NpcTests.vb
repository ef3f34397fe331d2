''' <summary>
''' Drives the character picker through NumericUpDown2 and checks what GetNPC leaves in NPC and on
''' the main window, including the Direction it reads from the NPCs window.
''' </summary>
Public Class NpcTests
    Sub New()
        NewMainWindow()
    End Sub

    <Fact>
    Sub PickingACharacterLoadsItsSizeFramesSpriteAndMask()
        ' Character 19 is npc-137: 168 high in frames of 28, though the case itself says 2 frames.
        MakeGif("npc/npc-137.gif", 5, 7)
        MakeGif("npc/npc-137m.gif", 3, 4)
        Main.NumericUpDown2.Value = 19
        Assert.Equal(32, NPC.NPCW)
        Assert.Equal(28, NPC.NPCH)
        Assert.Equal(6, NPC.TotalFrames)
        Assert.Equal(5, Main.TB.Image.Width)
        Assert.Equal(3, Main.TBm.Image.Width)
        Assert.Equal(New Size(32, 28), Main.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Sub AMissingMaskThrowsAndKeepsTheBrushes()
        MakeGif("npc/npc-3.gif", 2, 2)
        MakeGif("npc/npc-3m.gif", 2, 2)
        Main.NumericUpDown2.Value = 3
        Dim tb As TextureBrush = Main.TB
        ' Character 2 is npc-2: the test makes its sprite and no mask.
        MakeGif("npc/npc-2.gif", 9, 9)
        Assert.Throws(Of IO.FileNotFoundException)(Sub() Main.NumericUpDown2.Value = 2)
        ' The sprite is read before the mask, so after the throw NPC.bmp already holds the 9-wide
        ' npc-2 sprite while the brushes still hold character 3's.
        Assert.Equal(9, NPC.bmp.Width)
        Assert.Null(NPC.mask)
        Assert.Same(tb, Main.TB)
    End Sub

    <Fact>
    Sub TheDirectionComesFromTheNpcsWindow()
        MakeGif("npc/npc-3.gif", 2, 2)
        MakeGif("npc/npc-3m.gif", 2, 2)
        Shown.Button2.PerformClick()
        Dim window As NPCs = Global.MarioEditor.My.MyProject.Forms.NPCs
        Assert.True(window.Visible)
        ' This must be checked before the pick, because GetNPC reads the direction only when the
        ' value changes; RadioButton3 gives Direction 2.
        window.RadioButton3.Checked = True
        Main.NumericUpDown2.Value = 3
        Assert.Equal(2, NPC.Direction)
    End Sub
End Class
