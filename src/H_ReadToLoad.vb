''' <summary>
''' Reads the values of the image WD as the screens show them.
''' </summary>
Module H_ReadToLoad

    ''' <summary>
    ''' Bytes Hi down to Lo of row Z as two hex digits each, so a BCD frequency reads as its
    ''' number: 00 20 65 14 in bytes 0..3 gives "14652000".
    ''' </summary>
    Function RDtoFreq(ByVal Z As Integer, ByVal Hi As Integer, ByVal Lo As Integer) As String
        RDtoFreq = ""
        For P As Integer = Hi To Lo Step -1
            RDtoFreq &= WD(P, Z).ToString("X2")
        Next
    End Function

    ''' <summary>True when bytes P1..P2 of row Z are all &amp;HFF.</summary>
    Function WDCheckFF(ByVal Z As Integer, ByVal P1 As Integer, ByVal P2 As Integer) As Boolean
        For P As Integer = P1 To P2
            If WD(P, Z) <> &HFF Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' The tone stored in bytes P (low) and P + 1 (high) of row Z as its list text. A value that
    ''' is not in the list, such as &amp;HFFFF, gives "OFF".
    ''' </summary>
    Function CTCSStoSS(ByVal P As Integer, ByVal Z As Integer) As String
        For i As Integer = 0 To CTCSS_SS.Length - 1
            If CTCD0(i) = WD(P, Z) AndAlso CTCD1(i) = WD(P + 1, Z) Then Return CTCSS_SS(i)
        Next
        Return CTCSS_SS(0)
    End Function

    ''' <summary>
    ''' The VFO frequency of row Z: the digits in bytes 8..10, a point and the digits in bytes
    ''' 11..15, such as "136.02500". ABFreqToWD stores it the same way.
    ''' </summary>
    Function ABFREQ(ByVal Z As Integer) As String
        ABFREQ = ""
        For P As Integer = 8 To 15
            If P = 11 Then ABFREQ &= "."
            ABFREQ &= WD(P, Z)
        Next
    End Function

End Module
