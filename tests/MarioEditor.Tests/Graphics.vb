<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the program's own default instances, and the graphics files they make.
''' </summary>
Module Graphics
    Function Main() As Form2
        Return Global.MarioEditor.My.MyProject.Forms.Form2
    End Function

    ''' <summary>
    ''' Closes the main window, so that the next use of it makes a new one with nothing picked.
    ''' </summary>
    Sub NewMainWindow()
        Global.MarioEditor.My.MyProject.Forms.Form2 = Nothing
    End Sub

    ''' <summary>
    ''' Shows the main window, as the start does, so that its buttons can be clicked.
    ''' </summary>
    Function Shown() As Form2
        Main.Show()
        Return Main
    End Function

    ''' <summary>
    ''' Writes a w by h GIF where the program looks for C:\VSMBX\graphics\name.
    ''' </summary>
    Sub MakeGif(ByVal name As String, ByVal w As Integer, ByVal h As Integer)
        Dim file As String = "C:/VSMBX/graphics/" & name
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(file))
        Using b As New Bitmap(w, h)
            b.Save(file, Imaging.ImageFormat.Gif)
        End Using
    End Sub
End Module
