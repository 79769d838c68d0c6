''' <summary>
''' The two bands of the radio and the key filter of the frequency boxes.
''' </summary>
Module FreqRange

    ''' <summary>True with Band 0 for a VHF and Band 1 for a UHF frequency in MHz, else False
    ''' with Band -1.</summary>
    Function FreqRangeCheck(ByVal F As Double, ByRef Band As Integer) As Boolean
        If F >= 136 AndAlso F <= 173.9975 Then
            Band = 0
        ElseIf F >= 400 AndAlso F <= 519.9975 Then
            Band = 1
        Else
            Band = -1
        End If
        Return Band <> -1
    End Function

    Sub FreqRangeCheckVHF(ByVal S As String, ByRef F As Double, ByRef j As Integer)
        FreqHold(S, F, j, 136, 173.9975)
    End Sub

    Sub FreqRangeCheckUHF(ByVal S As String, ByRef F As Double, ByRef j As Integer)
        FreqHold(S, F, j, 400, 519.9975)
    End Sub

    ''' <summary>
    ''' F gets the number in S held to Lo..Hi; text that is no number gives Lo. j is 1 when F was
    ''' corrected, else 0.
    ''' </summary>
    Private Sub FreqHold(ByVal S As String, ByRef F As Double, ByRef j As Integer, ByVal Lo As Double, ByVal Hi As Double)
        F = Val(S)
        j = 1
        If F < Lo Then
            F = Lo
        ElseIf F > Hi Then
            F = Hi
        Else
            j = 0
        End If
    End Sub

    ''' <summary>
    ''' The key for a digit, backspace, carriage return, or a point when Text has none yet;
    ''' any other key gives Chr(0), which drops it.
    ''' </summary>
    Function KeyPressMHz(ByVal KeyChar As Char, ByVal Text As String) As Char
        Select Case KeyChar
            Case "0"c To "9"c, Chr(8), Chr(13)
                Return KeyChar
            Case "."c
                If InStr(Text, ".") = 0 Then Return KeyChar
        End Select
        Return Chr(0)
    End Function

End Module
