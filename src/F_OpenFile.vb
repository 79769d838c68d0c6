''' <summary>
''' The radio's memory image and the routine that reads it from a file.
''' </summary>
Module F_OpenFile
    ''' <summary>Byte P of row Z is the byte at address Z * 16 + P of the image.</summary>
    Public WD(15, 383) As Byte

    ''' <summary>
    ''' Reads an image file into WD and fills the screens from it. Bytes past the end of a short
    ''' file keep the values they had.
    ''' </summary>
    Public Sub OpenFile(ByVal FileName As String)
        Dim B() As Byte = IO.File.ReadAllBytes(FileName)
        For I As Integer = 0 To Math.Min(B.Length, WD.Length) - 1
            WD(I Mod 16, I \ 16) = B(I)
        Next
        ReadToLoad()
    End Sub
End Module
