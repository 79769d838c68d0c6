''' <summary>
''' The tone list: "OFF", the 50 CTCSS tones, then the 104 DCS codes normal and inverted, with
''' the two bytes that the image stores for each entry.
''' </summary>
Module SC_CTCSS
    Public CTCSS_SS(258) As String
    Public CTCD0(258) As Byte
    Public CTCD1(258) As Byte

    ''' <summary>The CTCSS tones in tenths of a Hz, which is also the stored value.</summary>
    Private ReadOnly CTCSSTone() As Integer = {
        670, 693, 719, 744, 770, 797, 825, 854, 885, 915, 948, 974, 1000, 1035, 1072, 1109, 1148,
        1188, 1230, 1273, 1318, 1365, 1413, 1462, 1514, 1567, 1598, 1622, 1655, 1679, 1713, 1738,
        1773, 1799, 1835, 1862, 1899, 1928, 1966, 1995, 2035, 2065, 2107, 2181, 2257, 2291, 2336,
        2418, 2503, 2541}

    Private ReadOnly DCSCode() As String = {
        "023", "025", "026", "031", "032", "036", "043", "047", "051", "053", "054", "065", "071",
        "072", "073", "074", "114", "115", "116", "122", "125", "131", "132", "134", "143", "145",
        "152", "155", "156", "162", "165", "172", "174", "205", "212", "223", "225", "226", "243",
        "244", "245", "246", "251", "252", "255", "261", "263", "265", "266", "271", "274", "306",
        "311", "315", "325", "331", "332", "343", "346", "351", "356", "364", "365", "371", "411",
        "412", "413", "423", "431", "432", "445", "446", "452", "454", "455", "462", "464", "465",
        "466", "503", "506", "516", "523", "526", "532", "546", "565", "606", "612", "624", "627",
        "631", "632", "654", "662", "664", "703", "712", "723", "731", "732", "734", "743", "754"}

    ''' <summary>
    ''' Fills the tone tables, then AFoptional's tone lists and offset lists ("00.000" to
    ''' "69.995" in steps of 5 kHz) where they are still empty.
    ''' </summary>
    Public Sub CTCSS_INIT2()
        Dim V As Integer
        For i As Integer = 0 To 258
            Select Case i
                Case 0
                    CTCSS_SS(i) = "OFF"
                    V = 0
                Case 1 To 50
                    V = CTCSSTone(i - 1)
                    CTCSS_SS(i) = Format(V / 10, "0.0")
                Case 51 To 154
                    CTCSS_SS(i) = "D" & DCSCode(i - 51) & "N"
                    V = i - 50
                Case Else
                    CTCSS_SS(i) = "D" & DCSCode(i - 155) & "I"
                    V = i - 155 + 106
            End Select
            CTCD0(i) = V And &HFF
            CTCD1(i) = V \ 256
        Next

        Forminit = True
        With AFoptional
            For Each C As ComboBox In { .ComboBox15, .ComboBox16, .ComboBox37, .ComboBox38}
                If C.Items.Count = 0 Then C.Items.AddRange(CTCSS_SS)
            Next
            If .ComboBox20.Items.Count = 0 OrElse .ComboBox33.Items.Count = 0 Then
                Dim Offset(13999) As Object
                For k As Integer = 0 To 13999
                    Offset(k) = Format(k * 5 / 1000, "00.000")
                Next
                For Each C As ComboBox In { .ComboBox20, .ComboBox33}
                    If C.Items.Count = 0 Then C.Items.AddRange(Offset)
                Next
            End If
        End With
        Forminit = False
    End Sub
End Module
