''' <summary>
''' Holds the program's shared drawing colours: a fixed palette of 76 entries and a set of public
''' named colours. initColorList must run before the palette is used, because the list starts empty
''' and getColor falls back to DarkRed until it is filled. After that, callers pick palette colours
''' by integer index through getColor. The named public colours can be read or reassigned directly
''' by other code.
''' </summary>
Module ColorModule
    ''' <summary>
    ''' The palette is private and starts empty. Only initColorList adds to it, and only getColor
    ''' reads it, by position.
    ''' </summary>
    Dim ColorList As List(Of Color) = New List(Of Color)
    
    ''' <summary>
    ''' ColorVT and ColorVR hold Color.Empty until initColorList gives them their real values, so
    ''' reading them before that call returns the empty colour.
    ''' </summary>
    Public ColorVT As Color = Color.Empty
    Public ColorVR As Color = Color.Empty
    ''' <summary>
    ''' These five named colours already have their values at start-up, and nothing in this module
    ''' reassigns them.
    ''' </summary>
    Public ColorNoIo As Color = Color.DarkBlue
    Public ColorCI As Color = Color.DarkRed
    Public ColorCaNI As Color = Color.DarkMagenta
    Public ColorEbNoIo As Color = Color.DarkGreen
    Public ColorIo As Color = Color.DarkCyan
    ''' <summary>
    ''' ColorVT and ColorVR are set again on every call. The palette is built only once, so it is
    ''' safe to call this more than once.
    ''' </summary>
    Public Sub initColorList()
        ColorVT = Color.DarkBlue
        ColorVR = Color.CadetBlue
        ' The Count = 0 guard stops a second call from appending another 76 entries.
        If ColorList.Count = 0 Then
            ColorList.Add(Color.Red)
            ColorList.Add(Color.Blue)
            ColorList.Add(Color.Green)
            ColorList.Add(Color.Orange)
            ColorList.Add(Color.Purple)
            ColorList.Add(Color.SlateGray)
            ColorList.Add(Color.DarkRed)
            ColorList.Add(Color.DarkBlue)
            ColorList.Add(Color.DarkGreen)
            ColorList.Add(Color.DarkOrange)
            ColorList.Add(Color.DarkMagenta)
            ColorList.Add(Color.DarkGray)

            ColorList.Add(Color.OrangeRed)
            ColorList.Add(Color.LightBlue)
            ColorList.Add(Color.LightGreen)
            ColorList.Add(Color.OrangeRed)
            ColorList.Add(Color.LightCoral)
            ColorList.Add(Color.LightSlateGray)
            ColorList.Add(Color.IndianRed)
            ColorList.Add(Color.BlueViolet)
            ColorList.Add(Color.LawnGreen)
            ColorList.Add(Color.GreenYellow)
            ColorList.Add(Color.MediumPurple)
            ColorList.Add(Color.MediumVioletRed)
            ColorList.Add(Color.DeepSkyBlue)
            ColorList.Add(Color.DarkSeaGreen)
            ColorList.Add(Color.Goldenrod)

            ColorList.Add(Color.DeepPink)
            ColorList.Add(Color.PaleVioletRed)
            ColorList.Add(Color.CornflowerBlue)
            ColorList.Add(Color.SpringGreen)
            ColorList.Add(Color.DarkGoldenrod)
            ColorList.Add(Color.MediumTurquoise)
            ColorList.Add(Color.MediumOrchid)
            ColorList.Add(Color.MediumSlateBlue)
            ColorList.Add(Color.DarkKhaki)
            ColorList.Add(Color.DarkMagenta)
            ColorList.Add(Color.MidnightBlue)

            ' This second block of 38 entries repeats the first 38 in the same order. For i from 0
            ' to 37, index i and index i + 38 give the same colour; for example, 0 and 38 are both
            ' Red.
            ColorList.Add(Color.Red)
            ColorList.Add(Color.Blue)
            ColorList.Add(Color.Green)
            ColorList.Add(Color.Orange)
            ColorList.Add(Color.Purple)
            ColorList.Add(Color.SlateGray)
            ColorList.Add(Color.DarkRed)
            ColorList.Add(Color.DarkBlue)
            ColorList.Add(Color.DarkGreen)
            ColorList.Add(Color.DarkOrange)
            ColorList.Add(Color.DarkMagenta)
            ColorList.Add(Color.DarkGray)

            ColorList.Add(Color.OrangeRed)
            ColorList.Add(Color.LightBlue)
            ColorList.Add(Color.LightGreen)
            ColorList.Add(Color.OrangeRed)
            ColorList.Add(Color.LightCoral)
            ColorList.Add(Color.LightSlateGray)
            ColorList.Add(Color.IndianRed)
            ColorList.Add(Color.BlueViolet)
            ColorList.Add(Color.LawnGreen)
            ColorList.Add(Color.GreenYellow)
            ColorList.Add(Color.MediumPurple)
            ColorList.Add(Color.MediumVioletRed)
            ColorList.Add(Color.DeepSkyBlue)
            ColorList.Add(Color.DarkSeaGreen)
            ColorList.Add(Color.Goldenrod)

            ColorList.Add(Color.DeepPink)
            ColorList.Add(Color.PaleVioletRed)
            ColorList.Add(Color.CornflowerBlue)
            ColorList.Add(Color.SpringGreen)
            ColorList.Add(Color.DarkGoldenrod)
            ColorList.Add(Color.MediumTurquoise)
            ColorList.Add(Color.MediumOrchid)
            ColorList.Add(Color.MediumSlateBlue)
            ColorList.Add(Color.DarkKhaki)
            ColorList.Add(Color.DarkMagenta)
            ColorList.Add(Color.MidnightBlue)
        End If
    End Sub

    ''' <summary>
    ''' Maps an index to a palette colour and falls back to DarkRed instead of failing.
    ''' </summary>
    Function getColor(ByVal i As Integer) As Color
        Try
            ' Only indexes 0 to Count - 1 read the palette, so with the 76 entries that is 0 to
            ' 75. Every other index returns DarkRed, as does every index before initColorList
            ' fills the list.
            If i < ColorList.Count Then
                Return ColorList(i)
            End If
        Catch ex As Exception
        End Try
        Return Color.DarkRed
    End Function
End Module
