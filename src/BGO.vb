''' <summary>
''' One placed background object. Backgrounds.BGOs and Backgrounds.bgo are typed with it; nothing
''' reads a member of it yet.
''' </summary>
Public Class BGO
End Class
