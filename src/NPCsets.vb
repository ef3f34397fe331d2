''' <summary>
''' One placed character. NPC.NPCsets and NPC.SelectedSet are typed with it; nothing reads a member
''' of it yet.
''' </summary>
Public Class NPCsets
End Class
