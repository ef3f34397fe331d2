''' <summary>
''' The editor's main window. GetBGO, GetNPC and the Blocks and tiles buttons read the selection
''' from its default instance and leave the brushes of the selected object in TB and TBm.
''' </summary>
Public Class Form2
    Public SelectedBGO As Integer
    Public SelectedNPC As Integer
    Public TB As TextureBrush
    Public TBm As TextureBrush

    ''' <summary>
    ''' The number boxes are joined to their handlers only once InitializeComponent has set their
    ''' range, which already changes their value; nothing is loaded before the user picks.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler NumericUpDown1.ValueChanged, AddressOf NumericUpDown1_ValueChanged
        AddHandler NumericUpDown2.ValueChanged, AddressOf NumericUpDown2_ValueChanged
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectedBGO = NumericUpDown1.Value
        Backgrounds.GetBGO()
        ShowSelected(Backgrounds.BGOW, Backgrounds.BGOH)
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectedNPC = NumericUpDown2.Value
        NPC.GetNPC()
        ShowSelected(NPC.NPCW, NPC.NPCH)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        BlocksAndTiles.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        NPCs.Show()
    End Sub

    ''' <summary>
    ''' Shows one frame of the selected object, w by h, filled with TBm and then TB.
    ''' </summary>
    Public Sub ShowSelected(ByVal w As Integer, ByVal h As Integer)
        Dim frame As New Bitmap(w, h)
        Dim g As Graphics = Graphics.FromImage(frame)
        g.FillRectangle(TBm, 0, 0, w, h)
        g.FillRectangle(TB, 0, 0, w, h)
        g.Dispose()
        PictureBox1.Image = frame
    End Sub
End Class
