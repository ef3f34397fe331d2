''' <summary>
''' The NPCs window. GetNPC takes the character's Direction from its three radio buttons.
''' </summary>
Public Class NPCs
End Class
