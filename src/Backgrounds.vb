''' <summary>
''' Every member is Shared, so the class describes one selected background object at a time. Each
''' GetBGO call overwrites the size, animation and brush state left by the previous one.
''' </summary>
Public Class Backgrounds
    ''' <summary>
    ''' These initial values only apply before the first GetBGO call. GetBGO resets BGOW, BGOH,
    ''' gfxWidth and gfxHeight to 32 itself on every call.
    ''' </summary>
    Public Shared BGOW As Integer = 32
    ''' <summary>
    ''' Heights assigned below run from 14 in Case 60 to 352 in Case 98. A case that does not touch
    ''' BGOH ends with the 32 written at the top of GetBGO. So selecting Case 98 and then Case 31
    ''' leaves BGOH at 32 again, not 352.
    ''' </summary>
    Public Shared BGOH As Integer = 32
    ''' <summary>
    ''' GetBGO neither reads nor writes this flag, so a new selection leaves it at whatever other
    ''' code last stored, starting from False.
    ''' </summary>
    Public Shared ForeGround As Boolean = False
    ''' <summary>
    ''' Starts at 32 like BGOW and BGOH, but GetBGO never assigns it, so it does not follow the size
    ''' a case sets. After Case 115, BGOW is 576 while BGOSize still holds whatever it held before
    ''' the call.
    ''' </summary>
    Public Shared BGOSize As Integer = 32
    ''' <summary>
    ''' Created empty when the class is first used, so it starts as an empty list rather than
    ''' Nothing. Being Shared, the one list is seen by every caller. GetBGO neither adds to it nor
    ''' removes from it.
    ''' </summary>
    Public Shared BGOs As New List(Of BGO)
    ''' <summary>
    ''' A single Shared list of rectangles, created empty when the class is initialized. GetBGO
    ''' leaves it alone, so its contents depend only on other code, and selecting a new object does
    ''' not clear it.
    ''' </summary>
    Public Shared bgorects As New List(Of Rectangle)
    ''' <summary>
    ''' Set True only by Cases 18 to 21, 24, 25, 30, 37, 51 to 54, 66, 79, 80, 92, 99 to 101, 103,
    ''' 104, 125, 157, 158, 161 to 163, 168 and 176. Every other case keeps the False written at the
    ''' start of GetBGO.
    ''' </summary>
    Public Shared Animated As Boolean
    ''' <summary>
    ''' Has no initializer, so it reads 0, not 32, until the first GetBGO call resets it. Widths
    ''' assigned below run from 30 in Case 60 to 576 in Cases 115, 119 and 120.
    ''' </summary>
    Public Shared gfxWidth As Integer
    ''' <summary>
    ''' Like gfxWidth, it reads 0 until the first GetBGO call, while BGOH already reads 32 from its
    ''' initializer. Before that first call the two height fields therefore hold different values.
    ''' </summary>
    Public Shared gfxHeight As Integer
    ''' <summary>
    ''' Reset to 0 by every call. Cases 79 and 80 set 1, Cases 92, 99, 100 and 101 set 2, and Case
    ''' 104 sets 3. Every other animated case, such as Case 18 or Case 168, runs with 0.
    ''' </summary>
    Public Shared FrameSpeed As Integer
    ''' <summary>
    ''' The counts assigned below are 2 in Cases 168 and 176, 8 in Cases 79, 103 and 104, and 4 in
    ''' every other animated case. The reset skips this field, so selecting Case 79 and then Case 1
    ''' leaves TotalFrames at 8 with Animated False. The count describes the current object only
    ''' when Animated is True.
    ''' </summary>
    Public Shared TotalFrames As Integer
    ''' <summary>
    ''' GetBGO never assigns this field, so choosing a new object through GetBGO does not change it.
    ''' </summary>
    Public Shared bgo As BGO

    ''' <summary>
    ''' Reads Form2.SelectedBGO and resets the shared size and animation fields to their defaults.
    ''' The matching case then overrides the fields it needs and loads the sprite, plus a mask when
    ''' that object has one. Finally it rebuilds Form2.TB and Form2.TBm from the loaded bitmaps. It
    ''' expects SelectedBGO to be between 1 and 188 and the files it names to exist under the fixed
    ''' graphics folder.
    ''' </summary>
    Public Shared Sub GetBGO()
        ' bgoa and bgob start as Nothing on every call. Cases without a mask file never assign
        ' bgob, and that Nothing is what sends brush creation into the Catch at the end.
        Dim bgoa As Bitmap = Nothing
        ' Every case in the Select assigns bgoa. Of the two bitmaps, bgob is the only one a
        ' matched case can leave as Nothing.
        Dim bgob As Bitmap = Nothing
        ' These resets must stay before the Select. The fields are Shared and keep the previous
        ' object's values between calls, so every case that sets no size relies on these lines to
        ' get 32 by 32. Placing them after the Select would overwrite each case's own size with
        ' 32.
        BGOW = 32
        BGOH = 32
        gfxWidth = 32
        gfxHeight = 32
        ' TotalFrames is not reset next to Animated and FrameSpeed, so a still object keeps the
        ' previous count. Every animated case sets its own.
        Animated = False
        FrameSpeed = 0
        ' There is no Case Else. A SelectedBGO outside 1 to 188 loads nothing and leaves both
        ' bitmaps Nothing, and the fields keep the 32x32, non-animated defaults set just above.
        ' The brush step then fails as described at the Catch.
        Select Case Form2.SelectedBGO

            ' Case 1 sets no size or animation, so it uses the 32x32, non-animated defaults from
            ' the top of the method, and it loads a mask.
            Case 1
                ' Each mask path is the sprite path with "m" added before ".gif". For a case with
                ' a mask, both files must be present in the same fixed folder.
                Dim pth As String = "C:\VSMBX\graphics\background\background-1.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-1m.gif"
                Dim data As IO.FileStream
                ' FileMode.Open throws FileNotFoundException for a missing file, or
                ' DirectoryNotFoundException for a missing folder. No Try covers the loading, so
                ' the exception leaves GetBGO at this point. The size and animation fields have
                ' already changed, but the brushes are not rebuilt, so Form2.TB and Form2.TBm
                ' still hold the previous object's brushes.
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                ' Both streams are opened before either image is decoded. A missing mask file
                ' therefore throws before any bitmap is built for this selection.
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                ' Image.FromStream throws ArgumentException when the file is not a readable image.
                ' Like a missing file, that leaves GetBGO with the new size fields and the old
                ' brushes.
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                ' The Bitmap copy is made while the stream is still open, and that is what makes
                ' the Close below possible. GDI+ keeps reading from the stream an Image was
                ' created from, so img and img2 are only usable while data and data2 stay open.
                ' bgoa and bgob are independent copies that keep working afterwards.
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                ' The sprite and its mask use opposite keys: black is cleared from the sprite and
                ' white from the mask. MakeTransparent matches the exact colour only, so
                ' near-black or near-white pixels stay opaque.
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                ' Closing comes after both Bitmap copies. Moving the Close lines above the New
                ' Bitmap lines would leave img and img2 tied to closed streams, and copying them
                ' could then fail with a generic GDI+ error.
                data.Close()
                ' Close already releases the file handle. The Dispose that follows finds the
                ' stream closed and returns without error, so each Close and Dispose pair acts as
                ' a single release.
                data.Dispose()
                data2.Close()
                ' Once the mask stream is released the case is finished, and control jumps past
                ' End Select with both bgoa and bgob set. The brush step then builds TBm from the
                ' loaded mask instead of the blank fallback.
                data2.Dispose()
            ' Case 2 overrides both dimensions, to 256 by 128, and keeps the sprite-plus-mask
            ' load.
            Case 2
                ' Each case names its files directly, and the number in a file name need not match
                ' the case value: Case 2 reads the files numbered 7. Reordering the Case blocks
                ' does not change which file a given SelectedBGO loads.
                Dim pth As String = "C:\VSMBX\graphics\background\background-7.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-7m.gif"
                ' gfxWidth always gets the same value as BGOW, and gfxHeight the same as BGOH. No
                ' case sets one of a pair without the other. Nothing here checks these numbers
                ' against the loaded bitmap's real size.
                gfxWidth = 256
                ' 256 is eight widths of 32, and the 128 below is four heights of 32. This object
                ' therefore covers the same area as 32 objects of the default 32 by 32.
                BGOW = 256
                gfxHeight = 128
                BGOH = 128
                Dim data As IO.FileStream
                ' The three-argument FileStream constructor shares the file for reading only.
                ' Other readers can hold it open at the same time, but a process that has it open
                ' for writing makes this call throw an IOException.
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                ' From here the steps match Case 1 exactly, as they do in every case that loads a
                ' mask. Only the paths and the size and animation fields differ, so a change to
                ' how masked sprites are loaded has to be repeated in each of those cases.
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Case 3 is static and masked at 126 by 96. Like Case 2, it writes both size pairs
            ' before opening either file.
            Case 3
                Dim pth As String = "C:\VSMBX\graphics\background\background-2.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-2m.gif"
                gfxWidth = 126
                BGOW = 126
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                ' MakeTransparent changes only the Bitmap copy in memory. img and the GIF on disk
                ' keep their black pixels, so loading the same file again starts from the original
                ' colours.
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 4 is static and masked at 192 by 130. 130 is a height no other case sets.
            Case 4
                Dim pth As String = "C:\VSMBX\graphics\background\background-6.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-6m.gif"
                gfxWidth = 192
                BGOW = 192
                gfxHeight = 130
                BGOH = 130
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 5 is static and masked, a square of 98 by 98.
            Case 5
                Dim pth As String = "C:\VSMBX\graphics\background\background-10.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-10m.gif"
                gfxWidth = 98
                BGOW = 98
                gfxHeight = 98
                BGOH = 98
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 6 is static and masked at 96 by 36, so its width is about 2.67 times its
            ' height.
            Case 6
                Dim pth As String = "C:\VSMBX\graphics\background\background-114.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-114m.gif"
                gfxWidth = 96
                BGOW = 96
                gfxHeight = 36
                BGOH = 36
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 7 is static and masked at 254 by 128, two pixels narrower than Case 2's 256 by
            ' 128. Code that compares BGOW values sees these two as different sizes.
            Case 7
                Dim pth As String = "C:\VSMBX\graphics\background\background-3.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-3m.gif"
                gfxWidth = 254
                BGOW = 254
                gfxHeight = 128
                BGOH = 128
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 8 is static and masked at 192 by 256, taller than it is wide.
            Case 8
                Dim pth As String = "C:\VSMBX\graphics\background\background-8.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-8m.gif"
                gfxWidth = 192
                BGOW = 192
                gfxHeight = 256
                BGOH = 256
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Case 9 is static and masked at 64 by 34. Case 10 keeps the same height of 34 and
            ' doubles the width to 128.
            Case 9
                Dim pth As String = "C:\VSMBX\graphics\background\background-4.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-4m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 34
                BGOH = 34
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            Case 10
                Dim pth As String = "C:\VSMBX\graphics\background\background-5.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-5m.gif"
                gfxWidth = 128
                BGOW = 128
                gfxHeight = 34
                BGOH = 34
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Case 11 is static and masked at 162 by 194.
            Case 11
                Dim pth As String = "C:\VSMBX\graphics\background\background-9.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-9m.gif"
                gfxWidth = 162
                BGOW = 162
                gfxHeight = 194
                BGOH = 194
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Cases 12 to 16 open no mask file, so bgob stays Nothing and the brush step pairs the
            ' sprite with the blank 32x32 fallback mask. The sprite gets no MakeTransparent call,
            ' so its black pixels are drawn as they are.
            Case 12
                ' Case 12 sets 96 by 96 but loads a single file. With the fallback mask tiled over
                ' that area, the blank 32 by 32 tile repeats three times across and three times
                ' down, nine tiles in all.
                Dim pth As String = "C:\VSMBX\graphics\background\background-64.gif"
                gfxWidth = 96
                BGOW = 96
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream
                ' A maskless case opens only this one stream, so a missing sprite file is the only
                ' FileStream failure that can end GetBGO here.
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 13
                ' Case 13 is 64 by 64 and maskless. The fallback mask fills that area as a 2 by 2
                ' block of blank tiles.
                Dim pth As String = "C:\VSMBX\graphics\background\background-39.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 14
                ' Case 14 is 128 by 128 and maskless, so the fallback mask fills it with 4 blank
                ' tiles across and 4 down, 16 in all.
                Dim pth As String = "C:\VSMBX\graphics\background\background-40.gif"
                gfxWidth = 128
                BGOW = 128
                gfxHeight = 128
                BGOH = 128
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 15
                ' Case 15 has the same size as Case 13, 64 by 64, and is likewise maskless and
                ' static.
                Dim pth As String = "C:\VSMBX\graphics\background\background-14.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 16
                ' Case 16 has the same size as Case 14, 128 by 128, and is likewise maskless and
                ' static.
                Dim pth As String = "C:\VSMBX\graphics\background\background-15.gif"
                gfxWidth = 128
                BGOW = 128
                gfxHeight = 128
                BGOH = 128
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 17 sets no size, no animation and no mask: a static 32x32 sprite with no
            ' transparency key and the fallback mask.
            Case 17
                Dim pth As String = "C:\VSMBX\graphics\background\background-79.gif"
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 18 is animated with 4 frames at 32 by 96 and has no mask. Unlike most maskless
            ' cases, it still clears black from the sprite.
            Case 18
                Dim pth As String = "C:\VSMBX\graphics\background\background-65.gif"
                ' Animated and TotalFrames are set before the size fields here and after them in
                ' Case 30. The order inside a case changes nothing, because GetBGO writes these
                ' fields but never reads them.
                Animated = True
                TotalFrames = 4
                gfxWidth = 32
                BGOW = 32
                gfxHeight = 96
                ' GetBGO never divides BGOH by TotalFrames and never cuts the sprite into pieces.
                ' The whole bitmap goes to the brush, and these numbers are only stored.
                BGOH = 96
                ' This one-line declaration, used from here on, opens the stream exactly as the
                ' two-line form above does.
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                bgoa.MakeTransparent(Color.Black)
                data.Close()
                data.Dispose()
            ' Case 19 animates 4 frames at the default 32 by 32, with FrameSpeed left at 0. It has
            ' no mask but still clears black from the sprite.
            Case 19
                Dim pth As String = "C:\VSMBX\graphics\background\background-82.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                bgoa.MakeTransparent(Color.Black)
                data.Close()
                data.Dispose()
            ' Case 20 animates 4 frames with no mask and no MakeTransparent. Black stays opaque,
            ' and the fallback mask is used.
            Case 20
                Dim pth As String = "C:\VSMBX\graphics\background\background-172.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 21 animates 4 frames at the default 32 by 32 and loads a mask.
            Case 21
                Dim pth As String = "C:\VSMBX\graphics\background\background-170.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-170m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream
                data = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream
                data2 = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                ' Unlike Cases 18 to 20, this animated case has a real mask, so bgob is set and
                ' the Try after the Select finishes without reaching the Catch.
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 22 and 23 are static 32x32 sprites without a mask or a transparency key.
            Case 22
                Dim pth As String = "C:\VSMBX\graphics\background\background-165.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 23
                Dim pth As String = "C:\VSMBX\graphics\background\background-83.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 24 matches Case 20: 4 animated frames, no mask, no transparency key.
            Case 24
                Dim pth As String = "C:\VSMBX\graphics\background\background-66.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()

            ' Case 25 animates 4 frames at the default 32 by 32 with a mask, like Case 21. It is
            ' the first case to open both streams with one-line declarations.
            Case 25
                Dim pth As String = "C:\VSMBX\graphics\background\background-171.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-171m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 26 to 29 are masked, static and keep the default 32 by 32.
            Case 26
                Dim pth As String = "C:\VSMBX\graphics\background\background-89.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-89m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            Case 27
                Dim pth As String = "C:\VSMBX\graphics\background\background-94.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-94m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            Case 28
                Dim pth As String = "C:\VSMBX\graphics\background\background-46.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-46m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            Case 29
                Dim pth As String = "C:\VSMBX\graphics\background\background-93.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-93m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 30 sets size and animation together: 64 by 96, 4 frames, FrameSpeed 0, with a
            ' mask.
            Case 30
                Dim pth As String = "C:\VSMBX\graphics\background\background-36.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-36m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 96
                BGOH = 96
                Animated = True
                ' With 4 frames at 64 by 96, this is the first case in the Select that is animated
                ' and larger than 32 in both directions.
                TotalFrames = 4

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 31 sets no field of its own. It is static and masked, and it is 32 by 32 only
            ' because of the reset at the top of GetBGO.
            Case 31
                Dim pth As String = "C:\VSMBX\graphics\background\background-37.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-37m.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 32 sets only the width. The height stays at the reset value of 32, giving 64 by
            ' 32.
            Case 32
                Dim pth As String = "C:\VSMBX\graphics\background\background-163.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-163m.gif"
                gfxWidth = 64
                BGOW = 64

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Case 33 is a maskless static 32x32 sprite without a transparency key.
            Case 33
                Dim pth As String = "C:\VSMBX\graphics\background\background-91.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()

            ' Case 34 sets no field, so its 32 by 32 size and still state come entirely from the
            ' reset before the Select.
            Case 34
                Dim pth As String = "C:\VSMBX\graphics\background\background-95.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-95m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Case 35 has the same settings as Case 34: static, masked and 32 by 32, with only the
            ' file names changed.
            Case 35
                Dim pth As String = "C:\VSMBX\graphics\background\background-45.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-45m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Case 36 is static and masked at 32 by 32. If its sprite has no pure black pixel, the
            ' MakeTransparent call leaves every pixel opaque.
            Case 36
                Dim pth As String = "C:\VSMBX\graphics\background\background-69.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-69m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 37 animates 4 frames at 96 by 64 and loads a mask.
            Case 37
                Dim pth As String = "C:\VSMBX\graphics\background\background-68.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-68m.gif"
                Animated = True
                TotalFrames = 4
                gfxWidth = 96
                BGOW = 96
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 38 is static and masked at 64 by 132.
            Case 38
                Dim pth As String = "C:\VSMBX\graphics\background\background-38.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-38m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 132
                BGOH = 132
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 39 is static and masked at 32 by 32. The blank line after its paths holds no
            ' assignment, so nothing is overridden.
            Case 39
                Dim pth As String = "C:\VSMBX\graphics\background\background-90.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-90m.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 40 is static and masked at the default 32 by 32. Selecting it right after Case
            ' 37 clears that case's 96 by 64 size and its Animated flag through the reset, but
            ' TotalFrames stays at 4.
            Case 40
                Dim pth As String = "C:\VSMBX\graphics\background\background-96.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-96m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 41 matches Case 40 in every setting and differs only in its two file names.
            Case 41
                Dim pth As String = "C:\VSMBX\graphics\background\background-97.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-97m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 42 is maskless and static at 32 by 32 with no transparency key. It is the only
            ' maskless case between 34 and 50.
            Case 42
                Dim pth As String = "C:\VSMBX\graphics\background\background-99.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 43 is static and masked at 32 by 32. Selecting it after the maskless Case 42
            ' moves the brush step from the Catch back to the Try.
            Case 43
                Dim pth As String = "C:\VSMBX\graphics\background\background-101.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-101m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 44 is static and masked at 60 by 96.
            Case 44
                Dim pth As String = "C:\VSMBX\graphics\background\background-103.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-103m.gif"
                gfxWidth = 60
                BGOW = 60
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 45 is static and masked at 32 by 32 and sets no field between its paths and its
            ' streams.
            Case 45
                Dim pth As String = "C:\VSMBX\graphics\background\background-80.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-80m.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 46 repeats the settings of Case 45 with its own pair of files.
            Case 46
                Dim pth As String = "C:\VSMBX\graphics\background\background-67.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-67m.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 47 is static and masked at 32 by 32. Its brushes are built from bgoa and bgob
            ' directly, so each brush has the size of its own file, not the value in BGOW or BGOH.
            Case 47
                Dim pth As String = "C:\VSMBX\graphics\background\background-81.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-81m.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 48 is static and masked at 32 by 32. After it, Form2.TB and Form2.TBm both come
            ' from files, with no fallback involved.
            Case 48
                Dim pth As String = "C:\VSMBX\graphics\background\background-106.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-106m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 49 is static and masked at 32 by 32. Its MakeTransparent calls act on the
            ' Bitmap copies, so they are unaffected by closing the streams that follows them.
            Case 49
                Dim pth As String = "C:\VSMBX\graphics\background\background-102.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-102m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 50 is static and masked at 32 by 32. It is the last masked case before the
            ' maskless animated run of Cases 51 to 54.
            Case 50
                Dim pth As String = "C:\VSMBX\graphics\background\background-162.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-162m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 51 to 54 animate 4 frames at 32 by 32 with no mask and no transparency key,
            ' and FrameSpeed stays 0.
            Case 51
                Dim pth As String = "C:\VSMBX\graphics\background\background-188.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 52
                Dim pth As String = "C:\VSMBX\graphics\background\background-187.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 53
                Dim pth As String = "C:\VSMBX\graphics\background\background-189.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 54
                Dim pth As String = "C:\VSMBX\graphics\background\background-190.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Cases 55 and 56 are maskless static sprites at 128 and 64 square. Case 57 keeps 32
            ' by 32.
            Case 55
                Dim pth As String = "C:\VSMBX\graphics\background\background-60.gif"
                gfxWidth = 128
                BGOW = 128
                gfxHeight = 128
                BGOH = 128
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 56
                Dim pth As String = "C:\VSMBX\graphics\background\background-12.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 57
                Dim pth As String = "C:\VSMBX\graphics\background\background-61.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()

            ' Case 58 is static and masked at 64 by 64.
            Case 58
                Dim pth As String = "C:\VSMBX\graphics\background\background-11.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-11m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 59 sets only the width, giving 64 by 32.
            Case 59
                Dim pth As String = "C:\VSMBX\graphics\background\background-33.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-33m.gif"
                gfxWidth = 64
                BGOW = 64

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 60 is 30 by 14, the smallest size set in this method.
            Case 60
                Dim pth As String = "C:\VSMBX\graphics\background\background-34.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-34m.gif"
                ' At 30 by 14 this object is smaller than the default 32 by 32 in both directions.
                ' Its width and height are the only values below 32 assigned anywhere in the
                ' Select.
                gfxWidth = 30
                BGOW = 30
                gfxHeight = 14
                BGOH = 14
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 61 is static and masked at 56 by 56. Along with Case 5's 98, it is one of two
            ' square sizes here that are not multiples of 32.
            Case 61
                Dim pth As String = "C:\VSMBX\graphics\background\background-13.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-13m.gif"
                gfxWidth = 56
                BGOW = 56
                gfxHeight = 56
                BGOH = 56
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 62 to 65 are maskless static squares of 96 or 64, with no transparency key.
            Case 62
                Dim pth As String = "C:\VSMBX\graphics\background\background-75.gif"
                gfxWidth = 96
                BGOW = 96
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 63
                Dim pth As String = "C:\VSMBX\graphics\background\background-76.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 64
                Dim pth As String = "C:\VSMBX\graphics\background\background-78.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 65
                Dim pth As String = "C:\VSMBX\graphics\background\background-77.gif"
                gfxWidth = 96
                BGOW = 96
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 66 animates 4 frames at 32 by 32 and loads a mask.
            Case 66
                Dim pth As String = "C:\VSMBX\graphics\background\background-100.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-100m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 67 sets only the height, giving 32 by 64, and has no mask.
            Case 67
                Dim pth As String = "C:\VSMBX\graphics\background\background-107.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 68 begins a run of eight cases, 68 to 75, that are static, masked and 32 by 32,
            ' and differ only in file names.
            Case 68
                Dim pth As String = "C:\VSMBX\graphics\background\background-62.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-62m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 69 has the same settings as Case 68.
            Case 69
                Dim pth As String = "C:\VSMBX\graphics\background\background-111.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-111m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 70 has the same settings as Case 68. After it, BGOW times BGOH gives 1024, the
            ' area every 32 by 32 case reports.
            Case 70
                Dim pth As String = "C:\VSMBX\graphics\background\background-112.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-112m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 71 is static and masked at 32 by 32. Its sprite and mask bitmaps are separate
            ' objects, so clearing white from the mask leaves the sprite's white pixels opaque.
            Case 71
                Dim pth As String = "C:\VSMBX\graphics\background\background-113.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-113m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 72 is static and masked at 32 by 32. Image.FromStream decodes by the file's
            ' content, so the .gif extension in these paths is not what decides whether the load
            ' succeeds.
            Case 72
                Dim pth As String = "C:\VSMBX\graphics\background\background-150.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-150m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 73 is static and masked at 32 by 32. As a still case it leaves Animated False
            ' and FrameSpeed 0.
            Case 73
                Dim pth As String = "C:\VSMBX\graphics\background\background-63.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-63m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 74 is static and masked at 32 by 32. The Try after the Select assigns TBm first
            ' and TB second, and for this case both assignments run.
            Case 74
                Dim pth As String = "C:\VSMBX\graphics\background\background-109.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-109m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 75 ends the run that began at Case 68. Case 76 next keeps the mask but raises
            ' the height to 96.
            Case 75
                Dim pth As String = "C:\VSMBX\graphics\background\background-108.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-108m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 76 sets only the height, giving 32 by 96, and loads a mask.
            Case 76
                Dim pth As String = "C:\VSMBX\graphics\background\background-110.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-110m.gif"
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 77 is static and masked at 64 by 64. Case 78 below has exactly the same
            ' settings.
            Case 77
                Dim pth As String = "C:\VSMBX\graphics\background\background-148.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-148m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 78 matches Case 77: 64 by 64, masked and not animated.
            Case 78
                Dim pth As String = "C:\VSMBX\graphics\background\background-149.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-149m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 79 animates 8 frames with FrameSpeed 1 at 32 by 32 and loads a mask.
            Case 79
                Dim pth As String = "C:\VSMBX\graphics\background\background-159.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-159m.gif"
                Animated = True
                TotalFrames = 8
                ' FrameSpeed 1, used here and in Case 80, is the lowest nonzero speed set in this
                ' method.
                FrameSpeed = 1
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 80 animates 4 frames with FrameSpeed 1 but has no mask and no transparency key.
            Case 80
                Dim pth As String = "C:\VSMBX\graphics\background\background-158.gif"
                Animated = True
                TotalFrames = 4
                FrameSpeed = 1
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Cases 81 and 82 set only the height, to 64, and have no mask.
            Case 81
                Dim pth As String = "C:\VSMBX\graphics\background\background-87.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 82
                Dim pth As String = "C:\VSMBX\graphics\background\background-88.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 83 begins another run of cases, through Case 90, that are static, masked and 32
            ' by 32, and differ only in their files.
            Case 83
                Dim pth As String = "C:\VSMBX\graphics\background\background-23.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-23m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 84 has the same settings as Case 83. Selecting any case of this run after Case
            ' 81 or 82 brings the height from 64 back to 32 through the reset.
            Case 84
                Dim pth As String = "C:\VSMBX\graphics\background\background-24.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-24m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 85 has the same settings as Case 83. Its mask path sits in the same folder as
            ' its sprite path, as every mask path here does.
            Case 85
                Dim pth As String = "C:\VSMBX\graphics\background\background-25.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-25m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 86 has the same settings as Case 83.
            Case 86
                Dim pth As String = "C:\VSMBX\graphics\background\background-21.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-21m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 87 has the same settings as Case 83.
            Case 87
                Dim pth As String = "C:\VSMBX\graphics\background\background-86.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-86m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 88 has the same settings as Case 83.
            Case 88
                Dim pth As String = "C:\VSMBX\graphics\background\background-129.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-129m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 89 has the same settings as Case 83.
            Case 89
                Dim pth As String = "C:\VSMBX\graphics\background\background-130.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-130m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 90 ends the run that began at Case 83. The maskless Case 91 follows.
            Case 90
                Dim pth As String = "C:\VSMBX\graphics\background\background-131.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-131m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 91 is a maskless static 32x32 sprite.
            Case 91
                Dim pth As String = "C:\VSMBX\graphics\background\background-22.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 92 sets every field the reset touches: 64 by 48, animated, 4 frames, FrameSpeed
            ' 2.
            Case 92
                Dim pth As String = "C:\VSMBX\graphics\background\background-161.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-161m.gif"
                Animated = True
                TotalFrames = 4
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 48
                BGOH = 48
                FrameSpeed = 2
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 93 to 96 set only the height, to 64 or 96, and keep width 32, each with a
            ' mask.
            Case 93
                Dim pth As String = "C:\VSMBX\graphics\background\background-127.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-127m.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 94
                Dim pth As String = "C:\VSMBX\graphics\background\background-128.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-128m.gif"
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 95
                Dim pth As String = "C:\VSMBX\graphics\background\background-85.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-85m.gif"
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 96
                Dim pth As String = "C:\VSMBX\graphics\background\background-84.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-84m.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 97 is static and masked at 188 by 160.
            Case 97
                Dim pth As String = "C:\VSMBX\graphics\background\background-16.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-16m.gif"
                gfxWidth = 188
                BGOW = 188
                gfxHeight = 160
                BGOH = 160
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 98 is 316 by 352, the tallest size set here.
            Case 98
                Dim pth As String = "C:\VSMBX\graphics\background\background-17.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-17m.gif"
                gfxWidth = 316
                ' 316 by 352 gives 111232 pixels, a little over 108 times the 1024 of a default 32
                ' by 32 object.
                BGOW = 316
                gfxHeight = 352
                BGOH = 352
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 99 sets the width to 128 but not the height, giving 128 by 32 with 4 frames and
            ' FrameSpeed 2.
            Case 99
                Dim pth As String = "C:\VSMBX\graphics\background\background-18.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-18m.gif"
                gfxWidth = 128
                BGOW = 128
                Animated = True
                TotalFrames = 4
                FrameSpeed = 2
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 100 is 96 by 32, with 4 frames and FrameSpeed 2.
            Case 100
                Dim pth As String = "C:\VSMBX\graphics\background\background-19.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-19m.gif"
                gfxWidth = 96
                BGOW = 96
                Animated = True
                TotalFrames = 4
                FrameSpeed = 2
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 101 is 64 by 32, with 4 frames and FrameSpeed 2.
            Case 101
                Dim pth As String = "C:\VSMBX\graphics\background\background-20.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-20m.gif"
                gfxWidth = 64
                BGOW = 64
                Animated = True
                TotalFrames = 4
                FrameSpeed = 2
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 102 is static and masked at 32 by 32 and sits between the animated Cases 101
            ' and 103. Choosing it after either one turns Animated off but keeps that case's
            ' TotalFrames.
            Case 102
                Dim pth As String = "C:\VSMBX\graphics\background\background-147.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-147m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 103 sets height 64 and 8 frames, and leaves FrameSpeed at 0.
            Case 103
                Dim pth As String = "C:\VSMBX\graphics\background\background-26.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-26m.gif"
                gfxHeight = 64
                BGOH = 64
                Animated = True
                TotalFrames = 8
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 104 sets width 64, 8 frames and FrameSpeed 3, the highest speed value set here.
            Case 104
                Dim pth As String = "C:\VSMBX\graphics\background\background-168.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-168m.gif"
                gfxWidth = 64
                BGOW = 64
                Animated = True
                TotalFrames = 8
                FrameSpeed = 3
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 105 and 106 are maskless static 32x32 sprites.
            Case 105
                Dim pth As String = "C:\VSMBX\graphics\background\background-164.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 106
                Dim pth As String = "C:\VSMBX\graphics\background\background-169.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 107 is static and masked at 288 by 160.
            Case 107
                Dim pth As String = "C:\VSMBX\graphics\background\background-31.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-31m.gif"
                gfxWidth = 288
                ' 288 is nine widths of 32 and the 160 below is five heights of 32.
                BGOW = 288
                gfxHeight = 160
                BGOH = 160
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 108 is static and masked at 192 by 128, the same width as Case 4 and two pixels
            ' shorter.
            Case 108
                Dim pth As String = "C:\VSMBX\graphics\background\background-32.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-32m.gif"
                gfxWidth = 192
                BGOW = 192
                gfxHeight = 128
                BGOH = 128
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 109 and 110 set only the width, to 96 and 128, so the height stays 32.
            Case 109
                Dim pth As String = "C:\VSMBX\graphics\background\background-27.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-27m.gif"
                gfxWidth = 96
                BGOW = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 110
                Dim pth As String = "C:\VSMBX\graphics\background\background-28.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-28m.gif"
                gfxWidth = 128
                BGOW = 128
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' BGOH is assigned before gfxHeight here. The order of the two does not matter,
            ' because nothing in this method reads them.
            Case 111
                Dim pth As String = "C:\VSMBX\graphics\background\background-49.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-49m.gif"
                BGOH = 64
                gfxHeight = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 112 is masked and static at 32 by 64, like Cases 111 and 113. It assigns
            ' gfxHeight before BGOH, the reverse of its neighbours.
            Case 112
                Dim pth As String = "C:\VSMBX\graphics\background\background-50.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-50m.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 113 has the same settings as Case 111, down to assigning BGOH first.
            Case 113
                Dim pth As String = "C:\VSMBX\graphics\background\background-51.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-51m.gif"
                BGOH = 64
                gfxHeight = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 114 and 118 are maskless static 32x32 sprites.
            Case 114
                Dim pth As String = "C:\VSMBX\graphics\background\background-43.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()

            ' Cases 115, 119 and 120 are the widest here at 576 by 192, and none of them loads a
            ' mask.
            Case 115
                Dim pth As String = "C:\VSMBX\graphics\background\background-140.gif"
                ' 576 by 192 with the fallback mask means 18 blank 32 by 32 tiles across and 6
                ' down, 108 in all, over the declared area.
                gfxWidth = 576
                BGOW = 576
                gfxHeight = 192
                BGOH = 192
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 116 is maskless and static at 64 by 64. Case 117 right after has the same size
            ' and adds a mask, so the two take different routes through the brush step.
            Case 116
                Dim pth As String = "C:\VSMBX\graphics\background\background-47.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 117 is static and masked at 64 by 64.
            Case 117
                Dim pth As String = "C:\VSMBX\graphics\background\background-48.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-48m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 118
                Dim pth As String = "C:\VSMBX\graphics\background\background-44.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 119
                Dim pth As String = "C:\VSMBX\graphics\background\background-146.gif"
                gfxWidth = 576
                BGOW = 576
                gfxHeight = 192
                BGOH = 192
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 120
                Dim pth As String = "C:\VSMBX\graphics\background\background-139.gif"
                gfxWidth = 576
                BGOW = 576
                gfxHeight = 192
                BGOH = 192
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 121 starts four cases, 121 to 124, that are static, masked and 32 by 32, and
            ' share every setting.
            Case 121
                Dim pth As String = "C:\VSMBX\graphics\background\background-74.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-74m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 122 has the same settings as Case 121.
            Case 122
                Dim pth As String = "C:\VSMBX\graphics\background\background-73.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-73m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 123 has the same settings as Case 121.
            Case 123
                Dim pth As String = "C:\VSMBX\graphics\background\background-72.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-72m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 124 ends that run of four. Case 125 next is animated with 4 frames.
            Case 124
                Dim pth As String = "C:\VSMBX\graphics\background\background-71.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-71m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 125 animates 4 frames at 32 by 32 and loads a mask.
            Case 125
                Dim pth As String = "C:\VSMBX\graphics\background\background-70.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-70m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 126 opens a run of thirteen cases, 126 to 138, that are static, masked and 32
            ' by 32, and share every setting. Selecting one of them after Case 125 sets Animated
            ' back to False while TotalFrames stays 4.
            Case 126
                Dim pth As String = "C:\VSMBX\graphics\background\background-178.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-178m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 127 has the same settings as Case 126.
            Case 127
                Dim pth As String = "C:\VSMBX\graphics\background\background-179.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-179m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 128 has the same settings as Case 126.
            Case 128
                Dim pth As String = "C:\VSMBX\graphics\background\background-180.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-180m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 129 has the same settings as Case 126.
            Case 129
                Dim pth As String = "C:\VSMBX\graphics\background\background-174.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-174m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 130 has the same settings as Case 126.
            Case 130
                Dim pth As String = "C:\VSMBX\graphics\background\background-175.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-175m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 131 has the same settings as Case 126.
            Case 131
                Dim pth As String = "C:\VSMBX\graphics\background\background-181.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-181m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 132 has the same settings as Case 126.
            Case 132
                Dim pth As String = "C:\VSMBX\graphics\background\background-182.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-182m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 133 has the same settings as Case 126.
            Case 133
                Dim pth As String = "C:\VSMBX\graphics\background\background-183.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-183m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 134 has the same settings as Case 126.
            Case 134
                Dim pth As String = "C:\VSMBX\graphics\background\background-176.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-176m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 135 has the same settings as Case 126.
            Case 135
                Dim pth As String = "C:\VSMBX\graphics\background\background-177.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-177m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 136 has the same settings as Case 126.
            Case 136
                Dim pth As String = "C:\VSMBX\graphics\background\background-184.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-184m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 137 has the same settings as Case 126.
            Case 137
                Dim pth As String = "C:\VSMBX\graphics\background\background-185.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-185m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 138 ends the run that began at Case 126. Case 139 next keeps the mask and
            ' raises the height to 64.
            Case 138
                Dim pth As String = "C:\VSMBX\graphics\background\background-186.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-186m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 139 sets only the height, to 64, and loads a mask.
            Case 139
                Dim pth As String = "C:\VSMBX\graphics\background\background-54.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-54m.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 140 is a maskless static 32x32 sprite.
            Case 140
                Dim pth As String = "C:\VSMBX\graphics\background\background-53.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()

            ' Case 141 is masked and static at 32 by 64, like Case 139.
            Case 141
                Dim pth As String = "C:\VSMBX\graphics\background\background-59.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-59m.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 142 is maskless and static at 64 by 64 with no transparency key. Its sprite
            ' brush is paired with the blank fallback mask, tiled 2 by 2 over that area.
            Case 142
                Dim pth As String = "C:\VSMBX\graphics\background\background-56.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 143 is static and masked at 32 by 32.
            Case 143
                Dim pth As String = "C:\VSMBX\graphics\background\background-58.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-58m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 144 sets only the height, to 64, and has no mask.
            Case 144
                Dim pth As String = "C:\VSMBX\graphics\background\background-52.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 145 is static and masked at 32 by 32. Case 144 before it and Case 146 after it
            ' are both maskless.
            Case 145
                Dim pth As String = "C:\VSMBX\graphics\background\background-57.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-57m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 146 is maskless and static at 32 by 32, so a single fallback tile exactly
            ' covers the declared area.
            Case 146
                Dim pth As String = "C:\VSMBX\graphics\background\background-55.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 147 is maskless and static at 96 by 96, covered by a 3 by 3 block of fallback
            ' tiles.
            Case 147
                Dim pth As String = "C:\VSMBX\graphics\background\background-30.gif"
                gfxWidth = 96
                BGOW = 96
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 148 is maskless and static at 64 by 64.
            Case 148
                Dim pth As String = "C:\VSMBX\graphics\background\background-41.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 149 is maskless and static at 32 by 32.
            Case 149
                Dim pth As String = "C:\VSMBX\graphics\background\background-42.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 150 is masked and static at 64 by 64, the same size as the maskless Case 148.
            Case 150
                Dim pth As String = "C:\VSMBX\graphics\background\background-29.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-29m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 151 and 152 are static and masked at 32 by 32.
            Case 151
                Dim pth As String = "C:\VSMBX\graphics\background\background-132.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-132m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 152
                Dim pth As String = "C:\VSMBX\graphics\background\background-133.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-133m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Case 153 is masked and static at 32 by 64. Case 154 below has the same settings.
            Case 153
                Dim pth As String = "C:\VSMBX\graphics\background\background-92.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-92m.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 154
                Dim pth As String = "C:\VSMBX\graphics\background\background-105.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-105m.gif"
                gfxHeight = 64
                BGOH = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 155 is 64 by 96 without a mask. Case 156 below has the same size with a mask.
            Case 155
                Dim pth As String = "C:\VSMBX\graphics\background\background-141.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()

            Case 156
                Dim pth As String = "C:\VSMBX\graphics\background\background-104.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-104m.gif"
                gfxWidth = 64
                BGOW = 64
                gfxHeight = 96
                BGOH = 96
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 157, 158, 161, 162 and 163 animate 4 frames at 32 by 32, each with a mask.
            Case 157
                Dim pth As String = "C:\VSMBX\graphics\background\background-136.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-136m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 158
                Dim pth As String = "C:\VSMBX\graphics\background\background-138.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-138m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 159 and 160 sit between animated neighbours but set no animation. They are
            ' static, masked and 32 by 32, and keep whatever TotalFrames the previous selection
            ' left.
            Case 159
                Dim pth As String = "C:\VSMBX\graphics\background\background-142.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-142m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 160
                Dim pth As String = "C:\VSMBX\graphics\background\background-143.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-143m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 161
                Dim pth As String = "C:\VSMBX\graphics\background\background-135.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-135m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            Case 162
                Dim pth As String = "C:\VSMBX\graphics\background\background-137.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-137m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 163
                Dim pth As String = "C:\VSMBX\graphics\background\background-134.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-134m.gif"
                Animated = True
                TotalFrames = 4
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Cases 164, 165, 167, 170, 172 to 174, 177 and 179 to 181 are maskless static 32x32
            ' sprites and take the fallback mask.
            Case 164
                Dim pth As String = "C:\VSMBX\graphics\background\background-144.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 165
                Dim pth As String = "C:\VSMBX\graphics\background\background-145.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 166 is static and masked at 32 by 32, between the maskless Cases 165 and 167.
            Case 166
                Dim pth As String = "C:\VSMBX\graphics\background\background-166.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-166m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 167
                Dim pth As String = "C:\VSMBX\graphics\background\background-167.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 168 animates 2 frames at 112 by 120 with FrameSpeed 0.
            Case 168
                Dim pth As String = "C:\VSMBX\graphics\background\background-173.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-173m.gif"
                gfxWidth = 112
                BGOW = 112
                gfxHeight = 120
                BGOH = 120
                Animated = True
                TotalFrames = 2
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 169 is static and masked at 32 by 32. Selecting it after the 2-frame Case 168
            ' clears the 112 by 120 size and Animated but leaves TotalFrames at 2.
            Case 169
                Dim pth As String = "C:\VSMBX\graphics\background\background-35.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-35m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 170
                Dim pth As String = "C:\VSMBX\graphics\background\background-122.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 171 is static and masked at 32 by 32.
            Case 171
                Dim pth As String = "C:\VSMBX\graphics\background\background-121.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-121m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            Case 172
                Dim pth As String = "C:\VSMBX\graphics\background\background-123.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 173
                Dim pth As String = "C:\VSMBX\graphics\background\background-119.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 174
                Dim pth As String = "C:\VSMBX\graphics\background\background-118.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 175 sets only the width, giving 64 by 32.
            Case 175
                Dim pth As String = "C:\VSMBX\graphics\background\background-126.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-126m.gif"
                gfxWidth = 64
                BGOW = 64
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 176 animates 2 frames at 32 by 64 and loads a mask.
            Case 176
                Dim pth As String = "C:\VSMBX\graphics\background\background-125.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-125m.gif"
                gfxHeight = 64
                BGOH = 64
                Animated = True
                TotalFrames = 2
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 177
                Dim pth As String = "C:\VSMBX\graphics\background\background-124.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 178 is static and masked at 32 by 32. It comes after the 2-frame Case 176 and
            ' the maskless Case 177.
            Case 178
                Dim pth As String = "C:\VSMBX\graphics\background\background-120.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-120m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 179
                Dim pth As String = "C:\VSMBX\graphics\background\background-115.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 180
                Dim pth As String = "C:\VSMBX\graphics\background\background-116.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            Case 181
                Dim pth As String = "C:\VSMBX\graphics\background\background-117.gif"

                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                bgoa = New Bitmap(img)
                data.Close()
                data.Dispose()
            ' Case 182 is static and masked at 32 by 32.
            Case 182
                Dim pth As String = "C:\VSMBX\graphics\background\background-153.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-153m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Cases 183, 184, 186 and 187 set only the height, to 48, each with a mask.
            Case 183
                Dim pth As String = "C:\VSMBX\graphics\background\background-155.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-155m.gif"
                ' 48 is one and a half times the default 32. Outside this group, only Case 92 uses
                ' 48, there as its height with width 64.
                gfxHeight = 48
                BGOH = 48
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 184
                Dim pth As String = "C:\VSMBX\graphics\background\background-154.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-154m.gif"
                gfxHeight = 48
                BGOH = 48
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            ' Case 185 sits inside the run of 48-pixel-high cases but sets no height, so it stays
            ' 32 by 32 with a mask.
            Case 185
                Dim pth As String = "C:\VSMBX\graphics\background\background-151.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-151m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 186
                Dim pth As String = "C:\VSMBX\graphics\background\background-156.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-156m.gif"
                gfxHeight = 48
                BGOH = 48
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()
            Case 187
                Dim pth As String = "C:\VSMBX\graphics\background\background-157.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-157m.gif"
                gfxHeight = 48
                BGOH = 48
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

            ' Case 188 is the highest value handled. Any larger SelectedBGO matches nothing.
            Case 188
                Dim pth As String = "C:\VSMBX\graphics\background\background-152.gif"
                Dim pth2 As String = "C:\VSMBX\graphics\background\background-152m.gif"
                Dim data As IO.FileStream = New IO.FileStream(pth, IO.FileMode.Open, IO.FileAccess.Read)
                Dim data2 As IO.FileStream = New IO.FileStream(pth2, IO.FileMode.Open, IO.FileAccess.Read)
                Dim img As Image = Image.FromStream(data)
                Dim img2 As Image = Image.FromStream(data2)
                bgoa = New Bitmap(img)
                bgob = New Bitmap(img2)
                bgoa.MakeTransparent(Color.Black)
                bgob.MakeTransparent(Color.White)
                data.Close()
                data.Dispose()
                data2.Close()
                data2.Dispose()

        End Select
        ' TBm is assigned before TB. When the selected case loaded no mask, bgob is still Nothing,
        ' so this first call throws and TB is never reached inside the Try. That is why the Catch
        ' has to set both brushes again, not only the mask.
        Try
            ' TextureBrush rejects a Nothing image with ArgumentNullException. This is the normal
            ' route for every case that opens no mask file, not a rare failure.
            Form2.TBm = New TextureBrush(bgob)
            ' This line runs only when the mask brush above was built, which needs a bgob that is
            ' not Nothing. Every case that sets bgob also sets bgoa, so on this route the sprite
            ' brush always has a loaded bitmap.
            Form2.TB = New TextureBrush(bgoa)
        Catch ex As Exception

            ' The Catch takes any exception, not only the missing-mask one. So any failure
            ' building the mask brush swaps in this blank 32x32 bitmap (32bppArgb, all pixels
            ' transparent), whatever BGOW and BGOH were set to. A TextureBrush tiles its image by
            ' default, so filling a 64 by 96 area with it repeats the blank tile 2 across and 3
            ' down.
            Form2.TBm = New TextureBrush(New Bitmap(32, 32))
            ' If bgoa is also Nothing, this call throws from inside the Catch and the exception
            ' leaves GetBGO. That only happens when SelectedBGO matched no Case.
            Form2.TB = New TextureBrush(bgoa)
        End Try
    End Sub

End Class
