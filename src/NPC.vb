''' <summary>
''' Shared state for the one character type currently chosen in the editor. Every member is Shared,
''' so each GetNPC call overwrites the previous selection for all callers.
''' </summary>
Public Class NPC
    ''' <summary>
    ''' Reset to False at the start of every GetNPC call and switched on only by the cases that
    ''' assign True. It is set independently of the frame count computed at the end of GetNPC. Case
    ''' 25 leaves it False although its sheet divides into 10 frames, and case 89 leaves it False
    ''' with 8 frames. Code that animates a sprite therefore cannot infer this flag from
    ''' TotalFrames, or the reverse.
    ''' </summary>
    Public Shared Animated As Boolean
    ''' <summary>
    ''' Size in pixels of one animation frame. GetNPC resets it to 32 on every call, so this initial
    ''' value only matters before the first call.
    ''' </summary>
    Public Shared NPCW As Integer = 32
    ''' <summary>
    ''' Height in pixels of one frame, and the divisor of the frame count at the end of GetNPC. The
    ''' reset and every case leave it between 16 and 256, so the division never sees zero. Cases
    ''' 140, 141 and 201 use 16, and case 35 uses 256.
    ''' </summary>
    Public Shared NPCH As Integer = 32
    ''' <summary>
    ''' Neither GetNPC nor LoadStream reads or writes this field. Within this class it keeps its
    ''' initial 32 and does not follow the selected character's size.
    ''' </summary>
    Public Shared NPCSize As Integer = 32
    ''' <summary>
    ''' Size in pixels of the whole sprite sheet. Frames are stacked top to bottom in a single
    ''' column, and every case that sets gfxWidth sets NPCW to the same value.
    ''' </summary>
    Public Shared gfxWidth As Integer
    ''' <summary>
    ''' Numerator of the frame count. GetNPC resets it to 32, and the cases set values from 16
    ''' (cases 141 and 201) to 1200 (case 26). A case that changes only gfxHeight keeps the default
    ''' 32-pixel NPCH, so the sheet's height in 32-pixel rows becomes the frame count. Case 122, for
    ''' instance, gives 256 / 32 = 8.
    ''' </summary>
    Public Shared gfxHeight As Integer
    ''' <summary>
    ''' The cases below set values from 1 to 8; the default is 8.
    ''' </summary>
    Public Shared FrameSpeed As Integer
    ''' <summary>
    ''' Always recomputed as gfxHeight / NPCH at the end of GetNPC, after the Select Case has run.
    ''' </summary>
    Public Shared TotalFrames As Integer
    ''' <summary>
    ''' Created once when the class is first used. GetNPC and LoadStream never clear or fill it, so
    ''' its contents persist across every change of selected character. The element type carries the
    ''' same name as this field.
    ''' </summary>
    Public Shared NPCsets As New List(Of NPCsets)
    ''' <summary>
    ''' Like NPCsets, this list is untouched by both methods in this class and keeps its contents
    ''' across selections.
    ''' </summary>
    Public Shared NPCrects As New List(Of Rectangle)
    ''' <summary>
    ''' GetNPC does not reset this field. It holds whatever was last assigned to it, or Nothing if
    ''' it was never assigned, whichever character is loaded.
    ''' </summary>
    Public Shared SelectedSet As NPCsets
    ''' <summary>
    ''' Behaviour code from 0 to 30; it stays 0 when a case sets none. Several cases share a code,
    ''' e.g. cases 27 to 30 all use 18.
    ''' </summary>
    Public Shared AI As Integer
    ''' <summary>
    ''' Takes 0, 1 or 2 from the three radio buttons on the NPCs form.
    ''' </summary>
    Public Shared Direction As Integer
    ''' <summary>
    ''' GetNPC sets it to an empty string on each call and no case assigns anything else, so it is
    ''' empty after every load.
    ''' </summary>
    Public Shared Message As String
    ''' <summary>
    ''' Defaults to True on every load. Only the cases that set False turn it off.
    ''' </summary>
    Public Shared HasGravity As Boolean
    ''' <summary>
    ''' GetNPC always sets this to 1; no case changes it.
    ''' </summary>
    Public Shared MoveSpeed As Double
    ''' <summary>
    ''' Defaults to 0. Cases use 1, plus 2 in case 89 only and 3 in case 26 only.
    ''' </summary>
    Public Shared FrameStyle As Integer
    ''' <summary>
    ''' Only case 258 sets this to True.
    ''' </summary>
    Public Shared MetroidGlass As Boolean
    ''' <summary>
    ''' Filled by LoadStream from path2, with white pixels made transparent.
    ''' </summary>
    Public Shared mask As Bitmap
    ''' <summary>
    ''' Filled by LoadStream from path, with black pixels made transparent.
    ''' </summary>
    Public Shared bmp As Bitmap

    ''' <summary>
    ''' Full path of the sprite sheet that LoadStream opens. Every case assigns a fixed absolute
    ''' path, so the files must exist at exactly those locations. While no case has ever matched,
    ''' the value is still Nothing, and the FileStream constructor in LoadStream throws
    ''' ArgumentNullException.
    ''' </summary>
    Public Shared path As String
    ''' <summary>
    ''' The mask file path, always derived from path by inserting "m" before ".gif".
    ''' </summary>
    Public Shared path2 As String

    ''' <summary>
    ''' Loads the size, frame, speed, gravity and behaviour settings plus both images for
    ''' Form2.SelectedNPC, then rebuilds Form2.TBm and Form2.TB. Every field is reset first, so a
    ''' case only sets what differs from a 32x32 sprite with frame speed 8 and gravity on. Settings
    ''' from the previous character do not carry over, with two exceptions: Direction when no radio
    ''' button is checked, and path when no case matches.
    ''' </summary>
    Public Shared Sub GetNPC()
        ' Cleared before loading. If the sprite file fails to load, both stay Nothing instead of
        ' holding the previous character's images. If only the mask file fails, bmp is the new
        ' sprite and mask is Nothing.
        bmp = Nothing
        mask = Nothing
        ' Frame width and height go back to 32 together with the sheet size below. A case that
        ' sets none of the four therefore describes a single 32x32 frame, and 32 / 32 gives
        ' TotalFrames 1 at the end.
        NPCW = 32
        NPCH = 32
        ' Cleared before the Select Case so that a character without animation never inherits True
        ' from the previous selection.
        Animated = False
        ' After the cases run, GetNPC never reads gfxWidth or NPCW again. Only the two heights
        ' feed the frame count, so the widths reach other code only through these shared fields.
        gfxWidth = 32
        gfxHeight = 32
        ' Eight is the speed most cases keep. Cases such as 1 and 8 assign 8 again, which has the
        ' same effect as leaving this reset value in place.
        FrameSpeed = 8
        ' Any value set here or inside a case is replaced by the division after End Select before
        ' GetNPC returns.
        TotalFrames = 0
        ' No case after 76 assigns AI, so list positions 77 to 263 all leave it at 0. Cases 1, 2,
        ' 5, 20, 22, 66 to 72 and 74 also keep 0.
        AI = 0
        ' Reset so that a style chosen for the previous character does not carry over; a case that
        ' does not mention FrameStyle gets 0.
        FrameStyle = 0
        ' Reset on every call because case 258 is the only one that sets it. Without this line the
        ' flag would stay True after moving from that character to any other.
        MetroidGlass = False

        ' With none of the three buttons checked, Direction keeps whatever the previous call set.
        If NPCs.RadioButton1.Checked Then
            ' The ElseIf chain gives RadioButton1 priority. If more than one button reports
            ' Checked, the first one in this order decides Direction.
            Direction = 0
        ElseIf NPCs.RadioButton2.Checked Then
            Direction = 1
        ElseIf NPCs.RadioButton3.Checked Then
            Direction = 2
        End If
        Message = ""
        ' Cases 31 to 35 and 45 assign True again inside the Select Case, which leaves this value
        ' as it is.
        HasGravity = True
        MoveSpeed = 1
        ' SelectedNPC is the editor's list position, not the number in the file name; case 4, for
        ' example, loads npc-244. A value with no matching case leaves path and path2 as the
        ' previous call set them. The previous images are then loaded again with default size and
        ' behaviour. On the very first call path is still Nothing.
        Select Case Form2.SelectedNPC
            ' Case 1 keeps the default 32x32 frame on a 64-pixel sheet, so the final division
            ' gives 64 / 32 = 2 frames, the same number TotalFrames is given here. FrameSpeed 8
            ' equals the reset value.
            Case 1
                path = "C:\VSMBX\graphics\npc\npc-1.gif"
                ' Example: "...\npc-1.gif" becomes "...\npc-1m.gif". Replace changes every ".gif"
                ' in the string, so no folder in the path may contain ".gif".
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                TotalFrames = 2
                FrameSpeed = 8
            ' Same settings as case 1, with a different sheet file.
            Case 2
                path = "C:\VSMBX\graphics\npc\npc-2.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                TotalFrames = 2
                FrameSpeed = 8
            Case 3
                path = "C:\VSMBX\graphics\npc\npc-3.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                ' 96 / 48 gives the 2 frames the end of the method computes.
                gfxWidth = 40
                gfxHeight = 96
                NPCW = 40
                NPCH = 48
                ' AI 1 is used only by cases 3 and 4, which also have identical sizes.
                AI = 1
            ' Identical to case 3 in every setting except the sprite file.
            Case 4
                path = "C:\VSMBX\graphics\npc\npc-244.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                gfxWidth = 40
                gfxHeight = 96
                NPCW = 40
                NPCH = 48
                AI = 1
            ' A frame 48 pixels wide and 46 tall; 92 / 46 gives 2 frames. AI is left at 0.
            Case 5
                path = "C:\VSMBX\graphics\npc\npc-71.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                gfxWidth = 48
                gfxHeight = 92
                NPCW = 48
                NPCH = 46
            ' Sheet and frame are both 48x64, so 64 / 64 gives a single frame, and Animated stays
            ' False.
            Case 6
                path = "C:\VSMBX\graphics\npc\npc-37.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                gfxHeight = 64
                NPCW = 48
                NPCH = 64
                AI = 2
            ' Only AI differs from the reset values, so this is a single 32x32 frame with gravity
            ' on and frame speed 8.
            Case 7
                path = "C:\VSMBX\graphics\npc\npc-38.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 3
            Case 8
                path = "C:\VSMBX\graphics\npc\npc-6.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                FrameStyle = 1
                ' 108 / 54 gives 2 frames at the end of the method.
                gfxHeight = 108
                NPCH = 54
                AI = 4
                FrameSpeed = 8
            ' Same sheet layout as case 8: 108 / 54 = 2 frames, FrameStyle 1, speed 8. Only the AI
            ' code differs, 5 instead of 4.
            Case 9
                path = "C:\VSMBX\graphics\npc\npc-4.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                FrameStyle = 1
                gfxHeight = 108
                NPCH = 54
                AI = 5
                FrameSpeed = 8
            Case 10
                path = "C:\VSMBX\graphics\npc\npc-76.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 4
                ' 224 / 56 gives 4 frames at the end of the method.
                gfxHeight = 224
                FrameStyle = 1
                FrameSpeed = 3
                NPCH = 56
                AI = 6
            ' Same values as case 10, assigned in a different order. Order within a case does not
            ' matter, because nothing is computed from these fields until after End Select.
            Case 11
                path = "C:\VSMBX\graphics\npc\npc-161.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 4
                gfxHeight = 224
                NPCH = 56
                FrameStyle = 1
                FrameSpeed = 3
                AI = 6
            ' Frames 48 wide and 62 tall; 124 / 62 gives 2 frames. AI 5 is shared with cases 9 and
            ' 16.
            Case 12
                path = "C:\VSMBX\graphics\npc\npc-72.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                gfxWidth = 48
                gfxHeight = 124
                FrameStyle = 1
                FrameSpeed = 8
                NPCW = 48
                NPCH = 62
                AI = 5
            ' 64 / 32 gives 2 frames at frame speed 4, half the default.
            Case 13
                path = "C:\VSMBX\graphics\npc\npc-48.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                gfxHeight = 64
                FrameSpeed = 4
                AI = 7
            ' gfxHeight and NPCH are both 64, giving one 32x64 frame; Animated stays False.
            Case 14
                path = "C:\VSMBX\graphics\npc\npc-47.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 64
                AI = 8
            ' Frames 28 pixels wide keep the default 32-pixel height; 64 / 32 gives 2 frames at
            ' speed 3.
            Case 15
                path = "C:\VSMBX\graphics\npc\npc-12.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                gfxHeight = 64
                gfxWidth = 28
                NPCW = 28
                FrameSpeed = 3
                AI = 9
            ' Same layout as cases 20 and 22 (64 / 32 = 2 frames, speed 8), but with AI 5.
            Case 16
                path = "C:\VSMBX\graphics\npc\npc-23.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                FrameStyle = 1
                FrameSpeed = 8
                gfxHeight = 64
                AI = 5
            Case 17
                path = "C:\VSMBX\graphics\npc\npc-17.gif"
                path2 = path.Replace(".gif", "m.gif")
                ' Frame height equals sheet height here, so 28 / 28 gives a single frame.
                gfxHeight = 28
                NPCH = 28
                AI = 10
                FrameStyle = 1
            ' 64 / 32 gives 2 frames, matching the TotalFrames assigned in this case.
            Case 18
                path = "C:\VSMBX\graphics\npc\npc-136.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 11
                Animated = True
                TotalFrames = 2
                gfxHeight = 64
                FrameStyle = 1
            Case 19
                path = "C:\VSMBX\graphics\npc\npc-137.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 12
                ' With NPCH 28, the end of the method computes 168 / 28 = 6 frames.
                gfxHeight = 168
                NPCH = 28
                Animated = True
                ' This 2 is discarded. With gfxHeight 168 and NPCH 28, the final division gives 6.
                TotalFrames = 2
                FrameStyle = 1
            ' Default 32-pixel frames on a 64-pixel sheet give 2 frames; AI stays 0.
            Case 20
                path = "C:\VSMBX\graphics\npc\npc-53.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                gfxHeight = 64
                FrameSpeed = 8
            ' Only AI 13 differs from the reset values.
            Case 21
                path = "C:\VSMBX\graphics\npc\npc-54.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 13
            Case 22
                path = "C:\VSMBX\graphics\npc\npc-36.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                TotalFrames = 2
                gfxHeight = 64
                FrameStyle = 1
                FrameSpeed = 8
            Case 23
                path = "C:\VSMBX\graphics\npc\npc-259.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 14
                Animated = True
                TotalFrames = 5
                ' NPCH keeps the default 32, so 160 / 32 gives 5 frames.
                gfxHeight = 160
                ' Frame speed 2 is shared with case 24; only case 87 uses a lower value.
                FrameSpeed = 2
            Case 24
                path = "C:\VSMBX\graphics\npc\npc-15.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 68
                ' 218 / 54 is about 4.04, which CInt rounds to 4 frames; the last 2 rows of the
                ' sheet are left over.
                gfxHeight = 218
                NPCW = 68
                NPCH = 54
                AI = 15
                Animated = True
                ' This 5 does not survive. The division after End Select gives 4 for a 218-pixel
                ' sheet with 54-pixel frames.
                TotalFrames = 5
                FrameSpeed = 2
            ' Ten frames of 84x62 with FrameStyle 1. Animated is not set, so it stays False.
            Case 25
                path = "C:\VSMBX\graphics\npc\npc-267.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 84
                ' 620 / 62 gives 10 frames.
                gfxHeight = 620
                NPCW = 84
                NPCH = 62
                AI = 16
                FrameStyle = 1
            Case 26
                path = "C:\VSMBX\graphics\npc\npc-86.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 64
                ' 1200 / 80 gives 15 frames, the largest sheet in this table.
                gfxHeight = 1200
                NPCW = 64
                NPCH = 80
                AI = 17
                ' This is the only case using FrameStyle 3.
                FrameStyle = 3
            ' A single 44x44 frame, since sheet and frame heights are equal.
            Case 27
                path = "C:\VSMBX\graphics\npc\npc-73.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 44
                gfxHeight = 44
                NPCW = 44
                NPCH = 44
                AI = 18
            Case 28
                path = "C:\VSMBX\graphics\npc\npc-5.gif"
                path2 = path.Replace(".gif", "m.gif")
                ' These four assignments repeat the reset values and have no effect. Case 30, with
                ' the same AI and no size lines, ends with identical sizes.
                gfxWidth = 32
                gfxHeight = 32
                NPCW = 32
                NPCH = 32
                AI = 18
            Case 29
                path = "C:\VSMBX\graphics\npc\npc-7.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 32
                gfxHeight = 32
                NPCW = 32
                NPCH = 32
                AI = 18
            Case 30
                path = "C:\VSMBX\graphics\npc\npc-24.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 18
            ' A single default frame with AI 19; the HasGravity line below reassigns the reset
            ' value.
            Case 31
                path = "C:\VSMBX\graphics\npc\npc-21.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 19
                HasGravity = True
            Case 32
                path = "C:\VSMBX\graphics\npc\npc-84.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 64
                HasGravity = True
                AI = 19
            Case 33
                path = "C:\VSMBX\graphics\npc\npc-58.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 19
                HasGravity = True
            ' 128 / 128 gives one frame 128 pixels tall.
            Case 34
                path = "C:\VSMBX\graphics\npc\npc-69.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                NPCH = 128
                HasGravity = True
                AI = 19
            ' 256 / 256 gives one frame, the tallest frame NPCH reaches in this table.
            Case 35
                path = "C:\VSMBX\graphics\npc\npc-70.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 256
                NPCH = 256
                HasGravity = True
                AI = 19
            ' A 128x32 single frame with gravity turned off. Cases 36, 37 and 38 share every
            ' setting except the file.
            Case 36
                path = "C:\VSMBX\graphics\npc\npc-81.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                AI = 20
                HasGravity = False
            Case 37
                path = "C:\VSMBX\graphics\npc\npc-80.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                AI = 20
                HasGravity = False
            Case 38
                path = "C:\VSMBX\graphics\npc\npc-82.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                AI = 20
                HasGravity = False
            ' Same 128-pixel width and AI 20 as cases 36 to 38, but HasGravity is not set here, so
            ' it stays True.
            Case 39
                path = "C:\VSMBX\graphics\npc\npc-67.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                AI = 20
            ' Also AI 20 with gravity left on, at a width of 256.
            Case 40
                path = "C:\VSMBX\graphics\npc\npc-68.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 256
                NPCW = 256
                AI = 20
            Case 41
                path = "C:\VSMBX\graphics\npc\npc-160.gif"
                path2 = path.Replace(".gif", "m.gif")
                ' This is the widest sprite in the table. 128 / 32 gives 4 frames.
                gfxWidth = 316
                NPCW = 316
                gfxHeight = 128
                NPCH = 32
                ' TotalFrames is not assigned in this case; the final division supplies 128 / 32 =
                ' 4.
                Animated = True
                FrameStyle = 1
                AI = 20
                HasGravity = False
                FrameSpeed = 4
            ' Same width as case 40, but with gravity off.
            Case 42
                path = "C:\VSMBX\graphics\npc\npc-83.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 256
                NPCW = 256
                AI = 20
                HasGravity = False
            ' A 64x32 single frame with gravity off.
            Case 43
                path = "C:\VSMBX\graphics\npc\npc-79.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 64
                NPCW = 64
                AI = 20
                HasGravity = False
            ' 96 / 32 gives 3 frames. FrameSpeed 5 appears only in this case.
            Case 44
                path = "C:\VSMBX\graphics\npc\npc-78.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                gfxHeight = 96
                NPCH = 32
                Animated = True
                FrameStyle = 1
                AI = 20
                HasGravity = False
                FrameSpeed = 5
            ' 128 / 32 gives 4 frames at speed 8; the gravity line restates the reset value.
            Case 45
                path = "C:\VSMBX\graphics\npc\npc-45.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                NPCH = 32
                AI = 20
                Animated = True
                FrameSpeed = 8
                HasGravity = True
            ' 96 / 48 gives 2 frames of 32x48, with AI 21.
            Case 46
                path = "C:\VSMBX\graphics\npc\npc-8.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 96
                NPCH = 48
                AI = 21
                Animated = True
                FrameSpeed = 8
            ' Frames of 48x64; 128 / 64 gives 2.
            Case 47
                path = "C:\VSMBX\graphics\npc\npc-74.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 128
                NPCH = 64
                AI = 21
                Animated = True
                FrameSpeed = 8
            ' Frames of 48x32; 64 / 32 gives 2. AI 22 is used only here.
            Case 48
                path = "C:\VSMBX\graphics\npc\npc-52.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 64
                NPCH = 32
                AI = 22
                Animated = True
                FrameSpeed = 8
                FrameStyle = 1
            ' 128 / 64 gives 2 frames of 32x64; AI 23 is used only here.
            Case 49
                path = "C:\VSMBX\graphics\npc\npc-51.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                NPCH = 64
                AI = 23
                Animated = True
                FrameSpeed = 8
            ' 128 / 64 gives 2 frames, yet Animated is not set and stays False.
            Case 50
                path = "C:\VSMBX\graphics\npc\npc-245.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                NPCH = 64
                AI = 21
                FrameStyle = 1
            ' 128 / 32 gives 4 frames; AI 24 is used only here.
            Case 51
                path = "C:\VSMBX\graphics\npc\npc-261.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                NPCH = 32
                AI = 24
                Animated = True
                FrameSpeed = 8
                FrameStyle = 1
            ' Cases 52 and 53 are identical apart from the file: 64 / 32 = 2 frames, AI 25.
            Case 52
                path = "C:\VSMBX\graphics\npc\npc-229.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 32
                AI = 25
                Animated = True
                FrameSpeed = 8
                FrameStyle = 1
            Case 53
                path = "C:\VSMBX\graphics\npc\npc-230.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 32
                AI = 25
                Animated = True
                FrameSpeed = 8
                FrameStyle = 1
            ' Only AI 26 differs from the reset values.
            Case 54
                path = "C:\VSMBX\graphics\npc\npc-231.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 26
            ' Frames of 38x58; 174 / 58 gives 3 frames, but Animated stays False.
            Case 55
                path = "C:\VSMBX\graphics\npc\npc-75.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 38
                NPCW = 38
                gfxHeight = 174
                NPCH = 58
                FrameStyle = 1
                AI = 27
            ' Cases 56, 57 and 58 share AI 27 with case 55, and each sheet is exactly one frame
            ' tall: 64 / 64, 54 / 54 and 62 / 62 all give 1.
            Case 56
                path = "C:\VSMBX\graphics\npc\npc-198.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 64
                FrameStyle = 1
                AI = 27
            Case 57
                path = "C:\VSMBX\graphics\npc\npc-94.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 54
                NPCH = 54
                FrameStyle = 1
                AI = 27
            Case 58
                path = "C:\VSMBX\graphics\npc\npc-101.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 62
                NPCH = 62
                FrameStyle = 1
                AI = 27
            ' Only AI 28 is set; cases 65, 73 and 75 use the same code with default sizes.
            Case 59
                path = "C:\VSMBX\graphics\npc\npc-9.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 28
            ' AI 29 is shared with cases 62, 63 and 64, all with default sizes.
            Case 60
                path = "C:\VSMBX\graphics\npc\npc-14.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 29
            ' AI 30 is the highest code any case sets, and it appears only here.
            Case 61
                path = "C:\VSMBX\graphics\npc\npc-34.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 30
            Case 62
                path = "C:\VSMBX\graphics\npc\npc-169.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 29
            Case 63
                path = "C:\VSMBX\graphics\npc\npc-170.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 29
            Case 64
                path = "C:\VSMBX\graphics\npc\npc-264.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 29
            Case 65
                path = "C:\VSMBX\graphics\npc\npc-90.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 28
            Case 66
                path = "C:\VSMBX\graphics\npc\npc-10.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                ' NPCH is left at 32, so 128 / 32 gives 4 frames of default height.
                gfxHeight = 128
                FrameSpeed = 7
                HasGravity = False
            ' Identical to case 66 apart from the file: 128 / 32 = 4 frames, speed 7, gravity off.
            Case 67
                path = "C:\VSMBX\graphics\npc\npc-103.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                gfxHeight = 128
                FrameSpeed = 7
                HasGravity = False
            ' 64 / 32 gives 2 frames; FrameSpeed 8 restates the reset value.
            Case 68
                path = "C:\VSMBX\graphics\npc\npc-35.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameSpeed = 8
                FrameStyle = 1
            ' Cases 69 and 70 match except for the file: 2 frames at speed 6 with FrameStyle 1.
            Case 69
                path = "C:\VSMBX\graphics\npc\npc-191.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameSpeed = 6
                FrameStyle = 1
            Case 70
                path = "C:\VSMBX\graphics\npc\npc-193.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameSpeed = 6
                FrameStyle = 1
            ' 160 / 32 gives 5 frames at speed 4.
            Case 71
                path = "C:\VSMBX\graphics\npc\npc-22.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 160
                Animated = True
                FrameSpeed = 4
            Case 72
                path = "C:\VSMBX\graphics\npc\npc-49.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 160
                ' NPCH = 32 restates the reset value, so this case ends with the same sizes as
                ' case 71.
                NPCH = 32
                Animated = True
                FrameSpeed = 4
            Case 73
                path = "C:\VSMBX\graphics\npc\npc-248.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 28
            ' 96 / 32 gives 3 frames, animated at the default speed 8.
            Case 74
                path = "C:\VSMBX\graphics\npc\npc-238.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                gfxHeight = 96
            Case 75
                path = "C:\VSMBX\graphics\npc\npc-273.gif"
                path2 = path.Replace(".gif", "m.gif")
                AI = 28
            ' The last case in the table that sets AI; 64 / 32 gives 2 frames.
            Case 76
                path = "C:\VSMBX\graphics\npc\npc-287.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                gfxHeight = 64
                AI = 28
            ' Two frames of the default size with AI at 0. Cases 79 and 80 use the same settings.
            Case 77
                path = "C:\VSMBX\graphics\npc\npc-226.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                gfxHeight = 64
            ' A single default frame with gravity turned off.
            Case 78
                path = "C:\VSMBX\graphics\npc\npc-213.gif"
                path2 = path.Replace(".gif", "m.gif")
                HasGravity = False
            Case 79
                path = "C:\VSMBX\graphics\npc\npc-225.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                gfxHeight = 64
            Case 80
                path = "C:\VSMBX\graphics\npc\npc-214.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                gfxHeight = 64
            ' 96 / 32 gives 3 animated frames.
            Case 81
                path = "C:\VSMBX\graphics\npc\npc-11.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                gfxHeight = 96
            ' Only the file changes, so every other field keeps its reset value: one 32x32 frame,
            ' speed 8, gravity on, AI 0, FrameStyle 0.
            Case 82
                path = "C:\VSMBX\graphics\npc\npc-16.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 83
                path = "C:\VSMBX\graphics\npc\npc-97.gif"
                path2 = path.Replace(".gif", "m.gif")
                Animated = True
                gfxHeight = 96
                FrameSpeed = 7
            ' Like case 82, only the file path is set; case 85 below is the same.
            Case 84
                path = "C:\VSMBX\graphics\npc\npc-46.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 85
                path = "C:\VSMBX\graphics\npc\npc-212.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' A 96x32 single frame.
            Case 86
                path = "C:\VSMBX\graphics\npc\npc-104.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 96
                NPCW = 96
            Case 87
                path = "C:\VSMBX\graphics\npc\npc-57.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
                ' FrameSpeed 1, the lowest value in the table, appears only here; the sheet gives
                ' 128 / 32 = 4 frames.
                FrameSpeed = 1
            Case 88
                path = "C:\VSMBX\graphics\npc\npc-20.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                ' 64 / 32 gives 2 animated frames with FrameStyle 1.
                FrameStyle = 1
            Case 89
                path = "C:\VSMBX\graphics\npc\npc-25.gif"
                path2 = path.Replace(".gif", "m.gif")
                ' 256 / 32 gives 8 frames; this is the only case using FrameStyle 2.
                gfxHeight = 256
                FrameStyle = 2
            ' Cases 90 to 97 all use a 64-pixel sheet of default-size frames, giving 2 animated
            ' frames. They differ only in the file and in FrameStyle, which case 92 alone leaves
            ' at 0.
            Case 90
                path = "C:\VSMBX\graphics\npc\npc-131.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            Case 91
                path = "C:\VSMBX\graphics\npc\npc-132.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            Case 92
                path = "C:\VSMBX\graphics\npc\npc-206.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 93
                path = "C:\VSMBX\graphics\npc\npc-272.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            Case 94
                path = "C:\VSMBX\graphics\npc\npc-19.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            Case 95
                path = "C:\VSMBX\graphics\npc\npc-129.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            Case 96
                path = "C:\VSMBX\graphics\npc\npc-130.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            Case 97
                path = "C:\VSMBX\graphics\npc\npc-135.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            ' 128 / 64 gives 2 frames of 32x64.
            Case 98
                path = "C:\VSMBX\graphics\npc\npc-247.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                NPCH = 64
                Animated = True
            ' 64 / 32 gives 2 frames; NPCH = 32 restates the reset value.
            Case 99
                path = "C:\VSMBX\graphics\npc\npc-147.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 32
                Animated = True
            ' Cases 100 to 102 set only the file, leaving a single 32x32 frame.
            Case 100
                path = "C:\VSMBX\graphics\npc\npc-92.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 101
                path = "C:\VSMBX\graphics\npc\npc-140.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 102
                path = "C:\VSMBX\graphics\npc\npc-142.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' A single 28x32 frame; case 106 has the same size.
            Case 103
                path = "C:\VSMBX\graphics\npc\npc-139.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 28
                NPCW = 28
            ' A single 24x28 frame: 28 / 28 gives 1.
            Case 104
                path = "C:\VSMBX\graphics\npc\npc-145.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 24
                NPCW = 24
                gfxHeight = 28
                NPCH = 28
            ' A single 24x30 frame: 30 / 30 gives 1.
            Case 105
                path = "C:\VSMBX\graphics\npc\npc-144.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 24
                NPCW = 24
                gfxHeight = 30
                NPCH = 30
            Case 106
                path = "C:\VSMBX\graphics\npc\npc-141.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 28
                NPCW = 28
            ' At 12 pixels this is the narrowest frame in the table; 26 / 26 gives one frame.
            Case 107
                path = "C:\VSMBX\graphics\npc\npc-143.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 12
                NPCW = 12
                gfxHeight = 26
                NPCH = 26
            ' A single 20x32 frame.
            Case 108
                path = "C:\VSMBX\graphics\npc\npc-146.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 20
                NPCW = 20
            ' Cases 109 to 114 share one layout: 128 / 32 gives 4 animated frames at the default
            ' speed.
            Case 109
                path = "C:\VSMBX\graphics\npc\npc-217.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            Case 110
                path = "C:\VSMBX\graphics\npc\npc-215.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            Case 111
                path = "C:\VSMBX\graphics\npc\npc-216.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            Case 112
                path = "C:\VSMBX\graphics\npc\npc-220.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            Case 113
                path = "C:\VSMBX\graphics\npc\npc-218.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            Case 114
                path = "C:\VSMBX\graphics\npc\npc-219.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            ' Cases 115 to 119 set only the file.
            Case 115
                path = "C:\VSMBX\graphics\npc\npc-221.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 116
                path = "C:\VSMBX\graphics\npc\npc-154.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 117
                path = "C:\VSMBX\graphics\npc\npc-155.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 118
                path = "C:\VSMBX\graphics\npc\npc-156.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 119
                path = "C:\VSMBX\graphics\npc\npc-157.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' 224 / 32 gives 7 animated frames of 28x32.
            Case 120
                path = "C:\VSMBX\graphics\npc\npc-138.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 28
                NPCW = 28
                gfxHeight = 224
                Animated = True
            ' 120 / 40 gives 3 animated frames of 40x40.
            Case 121
                path = "C:\VSMBX\graphics\npc\npc-134.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 40
                NPCW = 40
                gfxHeight = 120
                NPCH = 40
                Animated = True
            ' 256 / 32 gives 8 animated frames. Case 89 has the same sheet size but is not
            ' animated and uses FrameStyle 2.
            Case 122
                path = "C:\VSMBX\graphics\npc\npc-241.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 256
                Animated = True
            ' Cases 123 and 124 set only the file.
            Case 123
                path = "C:\VSMBX\graphics\npc\npc-240.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 124
                path = "C:\VSMBX\graphics\npc\npc-249.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' 256 / 32 gives 8 animated frames, the same layout as case 122.
            Case 125
                path = "C:\VSMBX\graphics\npc\npc-41.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 256
                Animated = True
            ' 360 / 72 gives 5 frames of 40x72, with Animated left False.
            Case 126
                path = "C:\VSMBX\graphics\npc\npc-39.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 360
                NPCH = 72
                gfxWidth = 40
                NPCW = 40
                FrameStyle = 1
            ' 752 / 94 gives 8 frames of 80x94.
            Case 127
                path = "C:\VSMBX\graphics\npc\npc-201.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 752
                NPCH = 94
                gfxWidth = 80
                NPCW = 80
                FrameStyle = 1
            ' 448 / 64 gives 7 frames of 48x64.
            Case 128
                path = "C:\VSMBX\graphics\npc\npc-262.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 448
                NPCH = 64
                gfxWidth = 48
                NPCW = 48
                FrameStyle = 1
            ' 128 / 32 gives 4 animated frames.
            Case 129
                path = "C:\VSMBX\graphics\npc\npc-288.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            ' 64 / 64 gives a single 32x64 frame.
            Case 130
                path = "C:\VSMBX\graphics\npc\npc-289.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 64
            ' Cases 131 and 132 each give 64 / 32 = 2 animated frames.
            Case 131
                path = "C:\VSMBX\graphics\npc\npc-89.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 132
                path = "C:\VSMBX\graphics\npc\npc-27.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            ' 144 / 48 gives 3 frames of 32x48.
            Case 133
                path = "C:\VSMBX\graphics\npc\npc-29.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 144
                NPCH = 48
                FrameStyle = 1
                Animated = True
            Case 134
                path = "C:\VSMBX\graphics\npc\npc-153.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' 96 / 48 gives 2 animated frames.
            Case 135
                path = "C:\VSMBX\graphics\npc\npc-93.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 96
                NPCH = 48
                Animated = True
            ' Cases 136 to 139 share this layout: 96 / 48 = 2 frames with FrameStyle 1.
            Case 136
                path = "C:\VSMBX\graphics\npc\npc-175.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 96
                NPCH = 48
                FrameStyle = 1
                Animated = True
            Case 137
                path = "C:\VSMBX\graphics\npc\npc-177.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 96
                NPCH = 48
                FrameStyle = 1
                Animated = True
            Case 138
                path = "C:\VSMBX\graphics\npc\npc-173.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 96
                NPCH = 48
                FrameStyle = 1
                Animated = True
            Case 139
                path = "C:\VSMBX\graphics\npc\npc-176.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 96
                NPCH = 48
                FrameStyle = 1
                Animated = True
            ' Frames of 16x16; 64 / 16 gives 4 frames at speed 4.
            Case 140
                path = "C:\VSMBX\graphics\npc\npc-260.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 16
                NPCW = 16
                gfxHeight = 64
                NPCH = 16
                FrameSpeed = 4
                Animated = True
            ' A 128x16 sheet holding one frame.
            Case 141
                path = "C:\VSMBX\graphics\npc\npc-106.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 16
                NPCH = 16
                gfxWidth = 128
                NPCW = 128
            ' 360 / 72 gives 5 frames of 64x72, the same heights as case 126.
            Case 142
                path = "C:\VSMBX\graphics\npc\npc-200.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 360
                NPCH = 72
                gfxWidth = 64
                NPCW = 64
                FrameStyle = 1
                Animated = True
            ' 96 / 48 gives 2 frames, but Animated stays False.
            Case 143
                path = "C:\VSMBX\graphics\npc\npc-235.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 96
                NPCH = 48
                gfxWidth = 32
                NPCW = 32
            ' Cases 144 and 145 each give 64 / 32 = 2 animated frames with FrameStyle 1.
            Case 144
                path = "C:\VSMBX\graphics\npc\npc-233.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                FrameStyle = 1
                Animated = True
            Case 145
                path = "C:\VSMBX\graphics\npc\npc-28.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                FrameStyle = 1
                Animated = True
            Case 146
                path = "C:\VSMBX\graphics\npc\npc-184.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' 128 / 32 gives 4 animated frames.
            Case 147
                path = "C:\VSMBX\graphics\npc\npc-182.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            ' Four animated frames, each 20 pixels wide.
            Case 148
                path = "C:\VSMBX\graphics\npc\npc-88.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 20
                NPCW = 20
                gfxHeight = 128
                Animated = True
            ' 96 / 32 gives 3 animated frames.
            Case 149
                path = "C:\VSMBX\graphics\npc\npc-178.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 96
                Animated = True
            Case 150
                path = "C:\VSMBX\graphics\npc\npc-186.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' Cases 151 and 152 give 112 / 28 = 4 frames, with Animated left False.
            Case 151
                path = "C:\VSMBX\graphics\npc\npc-172.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 112
                NPCH = 28
            Case 152
                path = "C:\VSMBX\graphics\npc\npc-174.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 112
                NPCH = 28
            ' A single 32x24 frame.
            Case 153
                path = "C:\VSMBX\graphics\npc\npc-223.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 24
                NPCH = 24
            Case 154
                path = "C:\VSMBX\graphics\npc\npc-222.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 155
                path = "C:\VSMBX\graphics\npc\npc-165.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            ' 128 / 64 gives 2 frames of 40x64.
            Case 156
                path = "C:\VSMBX\graphics\npc\npc-162.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 40
                NPCW = 40
                gfxHeight = 128
                NPCH = 64
                Animated = True
                FrameStyle = 1
            ' 64 / 32 gives 2 frames, but Animated stays False.
            Case 157
                path = "C:\VSMBX\graphics\npc\npc-43.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                FrameStyle = 1
            ' A single 128x128 frame, the same size as case 258.
            Case 158
                path = "C:\VSMBX\graphics\npc\npc-18.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                gfxHeight = 128
                NPCH = 128
                FrameStyle = 1
            ' A single 48x46 frame.
            Case 159
                path = "C:\VSMBX\graphics\npc\npc-181.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 46
                NPCH = 46
                FrameStyle = 1
            ' 168 / 42 gives 4 animated frames.
            Case 160
                path = "C:\VSMBX\graphics\npc\npc-270.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 168
                NPCH = 42
                Animated = True
            Case 161
                path = "C:\VSMBX\graphics\npc\npc-286.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 162
                path = "C:\VSMBX\graphics\npc\npc-271.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 163
                path = "C:\VSMBX\graphics\npc\npc-166.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            ' Cases 164 and 165 restate NPCH 32 and end with 2 animated frames and FrameStyle 1.
            Case 164
                path = "C:\VSMBX\graphics\npc\npc-163.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 32
                Animated = True
                FrameStyle = 1
            Case 165
                path = "C:\VSMBX\graphics\npc\npc-42.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 32
                Animated = True
                FrameStyle = 1
            ' 128 / 64 gives 2 frames of 64x64; case 167 has the same sizes without FrameStyle 1.
            Case 166
                path = "C:\VSMBX\graphics\npc\npc-164.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                NPCH = 64
                gfxWidth = 64
                NPCW = 64
                Animated = True
                FrameStyle = 1
            Case 167
                path = "C:\VSMBX\graphics\npc\npc-179.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                NPCH = 64
                gfxWidth = 64
                NPCW = 64
                Animated = True
            Case 168
                path = "C:\VSMBX\graphics\npc\npc-207.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 32
                Animated = True
                FrameStyle = 1
            Case 169
                path = "C:\VSMBX\graphics\npc\npc-285.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 32
                Animated = True
                FrameStyle = 1
            ' 200 / 50 gives 4 frames of 66x50.
            Case 170
                path = "C:\VSMBX\graphics\npc\npc-167.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 66
                NPCW = 66
                gfxHeight = 200
                NPCH = 50
                Animated = True
                FrameStyle = 1
            Case 171
                path = "C:\VSMBX\graphics\npc\npc-77.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            ' 256 / 128 gives 2 frames of 140x128, with Animated left False.
            Case 172
                path = "C:\VSMBX\graphics\npc\npc-44.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 140
                NPCW = 140
                gfxHeight = 256
                NPCH = 128
                FrameStyle = 1
            ' One 48x64 frame.
            Case 173
                path = "C:\VSMBX\graphics\npc\npc-180.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 64
                NPCH = 64
            Case 174
                path = "C:\VSMBX\graphics\npc\npc-189.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 128
                NPCH = 64
                Animated = True
                FrameStyle = 1
            ' 128 / 64 gives 2 frames, each 130 wide.
            Case 175
                path = "C:\VSMBX\graphics\npc\npc-199.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 130
                NPCW = 130
                gfxHeight = 128
                NPCH = 64
                Animated = True
                FrameStyle = 1
            ' A single 64x32 frame.
            Case 176
                path = "C:\VSMBX\graphics\npc\npc-275.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 64
                NPCW = 64
            ' Cases 177 to 180 repeat the 108 / 54 = 2 frame layout of case 8, without an AI code.
            Case 177
                path = "C:\VSMBX\graphics\npc\npc-109.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 108
                NPCH = 54
                FrameStyle = 1
                Animated = True
            Case 178
                path = "C:\VSMBX\graphics\npc\npc-110.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 108
                NPCH = 54
                FrameStyle = 1
                Animated = True
            Case 179
                path = "C:\VSMBX\graphics\npc\npc-111.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 108
                NPCH = 54
                FrameStyle = 1
                Animated = True
            Case 180
                path = "C:\VSMBX\graphics\npc\npc-112.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 108
                NPCH = 54
                FrameStyle = 1
                Animated = True
            Case 181
                ' Loaded from the editor folder rather than the npc folder. The mask path is
                ' derived from this path, so the mask must sit in the same editor folder.
                path = "C:\VSMBX\graphics\editor\npc-194.gif"
                path2 = path.Replace(".gif", "m.gif")
                ' 128 / 32 gives 4 animated frames.
                gfxHeight = 128
                Animated = True
            ' Cases 182 to 185 set only the file.
            Case 182
                path = "C:\VSMBX\graphics\npc\npc-113.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 183
                path = "C:\VSMBX\graphics\npc\npc-114.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 184
                path = "C:\VSMBX\graphics\npc\npc-115.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 185
                path = "C:\VSMBX\graphics\npc\npc-116.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' Cases 186, 187, 192 and 193 share 56x56 frames; 112 / 56 gives 2.
            Case 186
                path = "C:\VSMBX\graphics\npc\npc-121.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 56
                NPCW = 56
                gfxHeight = 112
                NPCH = 56
                FrameStyle = 1
                Animated = True
            Case 187
                path = "C:\VSMBX\graphics\npc\npc-123.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 56
                NPCW = 56
                gfxHeight = 112
                NPCH = 56
                FrameStyle = 1
                Animated = True
            ' Cases 188 to 191 give 160 / 32 = 5 frames with FrameStyle 1, and none of them sets
            ' Animated.
            Case 188
                path = "C:\VSMBX\graphics\npc\npc-117.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 160
                FrameStyle = 1
            Case 189
                path = "C:\VSMBX\graphics\npc\npc-118.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 160
                FrameStyle = 1
            Case 190
                path = "C:\VSMBX\graphics\npc\npc-119.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 160
                FrameStyle = 1
            Case 191
                path = "C:\VSMBX\graphics\npc\npc-120.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 160
                FrameStyle = 1
            Case 192
                path = "C:\VSMBX\graphics\npc\npc-122.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 56
                NPCW = 56
                gfxHeight = 112
                NPCH = 56
                FrameStyle = 1
                Animated = True
            Case 193
                path = "C:\VSMBX\graphics\npc\npc-124.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 56
                NPCW = 56
                gfxHeight = 112
                NPCH = 56
                FrameStyle = 1
                Animated = True
            ' Cases 194 to 197 each use a single 96x32 frame with FrameStyle 1.
            Case 194
                path = "C:\VSMBX\graphics\npc\npc-60.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 96
                NPCW = 96
                FrameStyle = 1
            Case 195
                path = "C:\VSMBX\graphics\npc\npc-64.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 96
                NPCW = 96
                FrameStyle = 1
            Case 196
                path = "C:\VSMBX\graphics\npc\npc-62.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 96
                NPCW = 96
                FrameStyle = 1
            Case 197
                path = "C:\VSMBX\graphics\npc\npc-66.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 96
                NPCW = 96
                FrameStyle = 1
            Case 198
                path = "C:\VSMBX\graphics\npc\npc-105.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                ' The sheet is shorter than the default 32-pixel frame. 22 / 32 is 0.6875, which
                ' CInt rounds up to 1 frame.
                gfxHeight = 22
            ' 64 / 32 gives 2 animated frames.
            Case 199
                path = "C:\VSMBX\graphics\npc\npc-190.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            ' A single default frame; only FrameStyle changes.
            Case 200
                path = "C:\VSMBX\graphics\npc\npc-31.gif"
                path2 = path.Replace(".gif", "m.gif")
                FrameStyle = 1
            ' A single 48x16 frame.
            Case 201
                path = "C:\VSMBX\graphics\npc\npc-197.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 16
                NPCH = 16
            Case 202
                path = "C:\VSMBX\graphics\npc\npc-196.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 203
                path = "C:\VSMBX\graphics\npc\npc-227.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 204
                path = "C:\VSMBX\graphics\npc\npc-224.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' 96 / 32 gives 3 frames, each 48 wide.
            Case 205
                path = "C:\VSMBX\graphics\npc\npc-234.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 96
                Animated = True
                FrameStyle = 1
            Case 206
                path = "C:\VSMBX\graphics\npc\npc-232.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            Case 207
                path = "C:\VSMBX\graphics\npc\npc-236.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
                FrameStyle = 1
            ' 320 / 64 gives 5 frames of 64x64, with Animated left False.
            Case 208
                path = "C:\VSMBX\graphics\npc\npc-280.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 64
                NPCW = 64
                gfxHeight = 320
                NPCH = 64
                FrameStyle = 1
            ' A single 48x48 frame.
            Case 209
                path = "C:\VSMBX\graphics\npc\npc-151.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 48
                NPCH = 48
            Case 210
                path = "C:\VSMBX\graphics\npc\npc-192.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' Cases 211 to 218 are identical apart from the file: one 72x56 frame with FrameStyle
            ' 1.
            Case 211
                path = "C:\VSMBX\graphics\npc\npc-95.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 72
                NPCW = 72
                gfxHeight = 56
                NPCH = 56
                FrameStyle = 1
            Case 212
                path = "C:\VSMBX\graphics\npc\npc-98.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 72
                NPCW = 72
                gfxHeight = 56
                NPCH = 56
                FrameStyle = 1
            Case 213
                path = "C:\VSMBX\graphics\npc\npc-99.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 72
                NPCW = 72
                gfxHeight = 56
                NPCH = 56
                FrameStyle = 1
            Case 214
                path = "C:\VSMBX\graphics\npc\npc-100.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 72
                NPCW = 72
                gfxHeight = 56
                NPCH = 56
                FrameStyle = 1
            Case 215
                path = "C:\VSMBX\graphics\npc\npc-148.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 72
                NPCW = 72
                gfxHeight = 56
                NPCH = 56
                FrameStyle = 1
            Case 216
                path = "C:\VSMBX\graphics\npc\npc-149.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 72
                NPCW = 72
                gfxHeight = 56
                NPCH = 56
                FrameStyle = 1
            Case 217
                path = "C:\VSMBX\graphics\npc\npc-150.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 72
                NPCW = 72
                gfxHeight = 56
                NPCH = 56
                FrameStyle = 1
            Case 218
                path = "C:\VSMBX\graphics\npc\npc-228.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 72
                NPCW = 72
                gfxHeight = 56
                NPCH = 56
                FrameStyle = 1
            Case 219
                path = "C:\VSMBX\graphics\npc\npc-185.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 220
                path = "C:\VSMBX\graphics\npc\npc-183.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 221
                path = "C:\VSMBX\graphics\npc\npc-187.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 222
                path = "C:\VSMBX\graphics\npc\npc-188.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' Cases 223 and 224 give 128 / 32 = 4 animated frames, 24 pixels wide.
            Case 223
                path = "C:\VSMBX\graphics\npc\npc-33.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 24
                NPCW = 24
                gfxHeight = 128
                Animated = True
            Case 224
                path = "C:\VSMBX\graphics\npc\npc-258.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 24
                NPCW = 24
                gfxHeight = 128
                Animated = True
            Case 225
                path = "C:\VSMBX\graphics\npc\npc-96.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 226
                path = "C:\VSMBX\graphics\npc\npc-26.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' 512 / 128 gives 4 frames of 128x128.
            Case 227
                path = "C:\VSMBX\graphics\npc\npc-56.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                gfxHeight = 512
                NPCH = 128
                Animated = True
                FrameStyle = 1
            Case 228
                ' Loaded from the editor folder, like case 181; the mask is looked up there too.
                path = "C:\VSMBX\graphics\editor\npc-195.gif"
                path2 = path.Replace(".gif", "m.gif")
                ' 128 / 32 gives 4 animated frames.
                gfxHeight = 128
                Animated = True
            Case 229
                path = "C:\VSMBX\graphics\npc\npc-32.gif"
                path2 = path.Replace(".gif", "m.gif")
            Case 230
                path = "C:\VSMBX\graphics\npc\npc-239.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' 200 / 50 gives 4 animated frames.
            Case 231
                path = "C:\VSMBX\graphics\npc\npc-274.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 200
                NPCH = 50
                Animated = True
            Case 232
                path = "C:\VSMBX\graphics\npc\npc-277.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            ' 176 / 44 gives 4 animated frames; case 234 uses the same heights at a width of 96.
            Case 233
                path = "C:\VSMBX\graphics\npc\npc-278.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 176
                NPCH = 44
                Animated = True
            Case 234
                path = "C:\VSMBX\graphics\npc\npc-279.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 96
                NPCW = 96
                gfxHeight = 176
                NPCH = 44
                Animated = True
                FrameStyle = 1
            ' Cases 235 to 237 give 52 / 26 = 2 animated frames.
            Case 235
                path = "C:\VSMBX\graphics\npc\npc-127.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 52
                NPCH = 26
                Animated = True
            Case 236
                path = "C:\VSMBX\graphics\npc\npc-126.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 52
                NPCH = 26
                Animated = True
            Case 237
                path = "C:\VSMBX\graphics\npc\npc-128.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 52
                NPCH = 26
                Animated = True
            ' 132 / 66 gives 2 frames of 36x66, with Animated left False.
            Case 238
                path = "C:\VSMBX\graphics\npc\npc-125.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 36
                NPCW = 36
                gfxHeight = 132
                NPCH = 66
                FrameStyle = 1
            ' 192 / 32 gives 6 animated frames.
            Case 239
                path = "C:\VSMBX\graphics\npc\npc-211.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 192
                Animated = True
            Case 240
                path = "C:\VSMBX\graphics\npc\npc-242.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            ' 72 / 36 gives 2 frames of 56x36.
            Case 241
                path = "C:\VSMBX\graphics\npc\npc-243.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 56
                NPCW = 56
                gfxHeight = 72
                NPCH = 36
                Animated = True
            ' 104 / 26 gives 4 frames of 46x26.
            Case 242
                path = "C:\VSMBX\graphics\npc\npc-203.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 46
                NPCW = 46
                gfxHeight = 104
                NPCH = 26
                Animated = True
                FrameStyle = 1
            ' 112 / 28 gives 4 frames of 112x28.
            Case 243
                path = "C:\VSMBX\graphics\npc\npc-204.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 112
                NPCW = 112
                gfxHeight = 112
                NPCH = 28
                Animated = True
                FrameStyle = 1
            ' 220 / 44 gives 5 frames of 44x44.
            Case 244
                path = "C:\VSMBX\graphics\npc\npc-205.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 44
                NPCW = 44
                gfxHeight = 220
                NPCH = 44
                Animated = True
            ' 138 / 46 gives 3 frames, with Animated left False.
            Case 245
                path = "C:\VSMBX\graphics\npc\npc-168.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 138
                NPCH = 46
                FrameStyle = 1
            ' Cases 246 and 247 give 256 / 128 = 2 frames of 48x128.
            Case 246
                path = "C:\VSMBX\graphics\npc\npc-256.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 256
                NPCH = 128
                Animated = True
            Case 247
                path = "C:\VSMBX\graphics\npc\npc-257.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 256
                NPCH = 128
                Animated = True
            Case 248
                path = "C:\VSMBX\graphics\npc\npc-152.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 128
                Animated = True
            Case 249
                path = "C:\VSMBX\graphics\npc\npc-250.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' Cases 250, 253 and 254 give 96 / 32 = 3 animated frames, 16 pixels wide.
            Case 250
                path = "C:\VSMBX\graphics\npc\npc-252.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 16
                NPCW = 16
                gfxHeight = 96
                Animated = True
            Case 251
                path = "C:\VSMBX\graphics\npc\npc-254.gif"
                path2 = path.Replace(".gif", "m.gif")
            ' 84 / 42 gives 2 animated frames.
            Case 252
                path = "C:\VSMBX\graphics\npc\npc-158.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 84
                NPCH = 42
                Animated = True
                FrameStyle = 1
            Case 253
                path = "C:\VSMBX\graphics\npc\npc-251.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 16
                NPCW = 16
                gfxHeight = 96
                Animated = True
            Case 254
                path = "C:\VSMBX\graphics\npc\npc-253.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 16
                NPCW = 16
                gfxHeight = 96
                Animated = True
            ' A single 20x96 frame.
            Case 255
                path = "C:\VSMBX\graphics\npc\npc-255.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 20
                NPCW = 20
                gfxHeight = 96
                NPCH = 96
            ' 64 / 64 gives one 32x64 frame.
            Case 256
                path = "C:\VSMBX\graphics\npc\npc-102.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                NPCH = 64
                FrameStyle = 1
            ' 152 / 38 gives 4 frames of 48x38.
            Case 257
                path = "C:\VSMBX\graphics\npc\npc-107.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 48
                NPCW = 48
                gfxHeight = 152
                NPCH = 38
                FrameStyle = 1
            Case 258
                path = "C:\VSMBX\graphics\npc\npc-208.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 128
                NPCW = 128
                gfxHeight = 128
                NPCH = 128
                ' This is the only case that sets MetroidGlass.
                MetroidGlass = True
            ' 212 / 106 gives 2 frames of 96x106.
            Case 259
                path = "C:\VSMBX\graphics\npc\npc-209.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxWidth = 96
                NPCW = 96
                gfxHeight = 212
                NPCH = 106
                FrameStyle = 1
            ' Cases 260 to 263 are the last entries, and each gives 64 / 32 = 2 animated frames. A
            ' SelectedNPC outside 1 to 263 matches no case.
            Case 260
                path = "C:\VSMBX\graphics\npc\npc-59.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 261
                path = "C:\VSMBX\graphics\npc\npc-61.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 262
                path = "C:\VSMBX\graphics\npc\npc-63.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
            Case 263
                path = "C:\VSMBX\graphics\npc\npc-65.gif"
                path2 = path.Replace(".gif", "m.gif")
                gfxHeight = 64
                Animated = True
        End Select
        ' The frame count comes from the sheet height over one frame's height. Any TotalFrames set
        ' in a case above is replaced here, so a new case only needs gfxHeight and NPCH to match
        ' its sheet. "/" divides as Double and CInt rounds to the nearest whole number, halves to
        ' even. Examples: 224 / 56 = 4, 218 / 54 ≈ 4.04 gives 4, and 22 / 32 = 0.6875 gives 1. A
        ' sheet shorter than half a frame gives 0. NPCH must stay above zero: division by zero
        ' yields Infinity and CInt then throws OverflowException.
        TotalFrames = CInt(gfxHeight / NPCH)
        ' Runs only after all sizes are set. A missing or unreadable sprite or mask file throws
        ' out of GetNPC from here. Neither brush is replaced in that case, so Form2 keeps the
        ' previous character's brushes.
        LoadStream(path, path2)


        ' Only brush construction is guarded; file loading above is not.
        Try
            ' By this point LoadStream has returned without throwing, so mask and bmp both hold
            ' the images just loaded. A TextureBrush built from an Image alone tiles the whole
            ' bitmap.
            Form2.TBm = New TextureBrush(mask)
            ' The sprite brush uses bmp, whose pure black pixels were made transparent in
            ' LoadStream.
            Form2.TB = New TextureBrush(bmp)
        Catch ex As Exception
            ' The fallback mask is a blank 32x32 bitmap, whatever the character's size.
            Form2.TBm = New TextureBrush(New Bitmap(32, 32))
            ' Rebuilt here because the exception may have come from the mask brush, before TB was
            ' assigned. If bmp itself cannot make a brush, this line throws out of the Catch.
            Form2.TB = New TextureBrush(bmp)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the sprite sheet into bmp and its mask into mask. Each image is copied into a new
    ''' Bitmap before its stream is closed. An Image from Image.FromStream needs its stream to stay
    ''' open for its whole lifetime, so the copy is what lets the file be closed here. The sprite is
    ''' loaded first: if the mask fails, bmp already holds the new sprite.
    ''' </summary>
    Public Shared Sub LoadStream(ByVal StreamPath As String, ByVal StreamPath2 As String)
        ' FileMode.Open throws if the file does not exist, and nothing in this method catches it.
        Using S As New System.IO.FileStream(StreamPath, IO.FileMode.Open, IO.FileAccess.Read)
            ' Throws ArgumentException if the file is not an image GDI+ can read.
            Using Imag As Image = Image.FromStream(S)
                ' The copy takes the width and height of the file itself. Nothing here compares
                ' them with gfxWidth or gfxHeight, so a sheet whose real size differs from the
                ' table still loads.
                bmp = New Bitmap(Imag)
            End Using
            ' Every pure black pixel becomes transparent, so sprite art cannot show pure black as a
            ' visible colour.
            bmp.MakeTransparent(Color.Black)
        End Using

        ' Opened only after the sprite stream is closed, so at most one file is held open at a
        ' time.
        Using S2 As New System.IO.FileStream(StreamPath2, IO.FileMode.Open, IO.FileAccess.Read)
            ' FileMode.Open throws for a missing mask file just as it does for the sprite, so
            ' every character needs both files at the derived paths.
            Using Imag As Image = Image.FromStream(S2)
                ' Copied for the same reason as bmp, so the mask file is closed when this Using
                ' block ends.
                mask = New Bitmap(Imag)
            End Using
            ' The mask uses the opposite key from the sprite: white becomes transparent and all
            ' other pixels stay.
            mask.MakeTransparent(Color.White)
        End Using

    End Sub

End Class
