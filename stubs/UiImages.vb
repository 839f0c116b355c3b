' Stand-in for the program's hidden toolbar art: the image is missing, so mu gives a blank placeholder.
Public Module UiImages
    Public Function mu() As Image
        Return New Bitmap(32, 32)
    End Function
End Module
