''' <summary>
''' Resets the channel grid on AFCH and the shared channel buffers, and reads channel names back out
''' of F_OpenFile.WD. Both DGV_Clear overloads set Forminit to True for the whole reset and back to
''' False at the end. Each overload numbers every row in column 0, blanks the data columns and
''' zeroes CHac and CHacN. Both then fill the WD data and name areas for 128 channels with &amp;HFF.
''' CHname reads a name from WD until it meets that &amp;HFF and records the name's length in CHacN.
''' </summary>
Module Ddgv
    Public Sub DGV_Clear(ByVal B As Boolean)

        With AFCH
            Forminit = True
            Dim DGVR As Integer = .DGV.Rows.Count

            ' Rows are added up to 128, so the loop below finds 128 rows.
            If DGVR < 128 Then .DGV.Rows.Add(128 - DGVR)
            For I As Integer = 0 To 127

                CHac(I) = 0
                CHacN(I) = 0
                .DGV.Rows(I).Height = 21

                .DGV.Item(0, I).Value = I
                For J As Integer = 2 To .DGV.Columns.Count - 1
                    .DGV.Item(J, I).Value = ""
                    ' Column 2 is blanked but skips the read-only and colour steps, so it stays
                    ' the only editable data column; columns 3 onward are locked.
                    If J = 2 Then Continue For
                    .DGV.Item(J, I).ReadOnly = True
                    .DGV.Rows(I).Cells(J).Style.BackColor = AFCH_DataEmpty_backcolor
                Next J
            Next I
            'EOF
            For I As Integer = 0 To 127
                For j As Integer = 0 To 15
                    ' The &HFF fill is the end marker CHname stops at; a channel's name bytes sit
                    ' in WD column 256 plus the channel number.
                    F_OpenFile.WD(j, I) = &HFF
                Next j
                For j As Integer = 0 To CHnameLen - 1
                    F_OpenFile.WD(j, 256 + I) = &HFF
                Next j
            Next I

            Forminit = False
        End With
    End Sub
    Public Sub DGV_Clear(ByVal B As Boolean, CHnum As Integer)
        With AFCH
            Forminit = True
            .DGV.Rows.Clear()
            Dim DGVR As Integer = .DGV.Rows.Count

            ' After Rows.Clear the count is always zero, so exactly CHnum rows are added, while
            ' the WD reset below still covers 128 channels.
            If DGVR = 0 Then .DGV.Rows.Add(CHnum)
            For I As Integer = 0 To CHnum - 1

                CHac(I) = 0
                CHacN(I) = 0
                .DGV.Rows(I).Height = 21

                .DGV.Item(0, I).Value = I
                For J As Integer = 2 To .DGV.Columns.Count - 1
                    .DGV.Item(J, I).Value = ""
                    If J = 2 Then Continue For
                    .DGV.Item(J, I).ReadOnly = True
                    .DGV.Rows(I).Cells(J).Style.BackColor = AFCH_DataEmpty_backcolor
                Next J
            Next I
            'EOF
            For I As Integer = 0 To 127
                For j As Integer = 0 To 15
                    F_OpenFile.WD(j, I) = &HFF
                Next j
                For j As Integer = 0 To CHnameLen - 1
                    F_OpenFile.WD(j, 256 + I) = &HFF
                Next j
            Next I

            Forminit = False
        End With
    End Sub
    ''' <summary>Leaves the DTMF code grid with rows 1 to 15 and empty codes.</summary>
    Public Sub DTMFDGV_Clear()
        With AFDTMF
            .DGV.Rows.Clear()
            .DGV.Rows.Add(15)
            For I As Integer = 0 To 14
                .DGV.Item(0, I).Value = I + 1
                .DGV.Item(1, I).Value = ""
            Next I
        End With
    End Sub
    Public Function CHname(ByVal Z As Integer) As String
        Dim S As String = ""
        Try

            ' Z is a WD column of at least 256; for example, Z = 260 reads channel 4's name and
            ' stores its length in CHacN(4).
            For i As Integer = 0 To CHnameLen - 1
                Dim w As Byte
                w = F_OpenFile.WD(i, Z)
                ' A name that fills all CHnameLen bytes has no &HFF and is read to full length.
                If w = &HFF Then Exit For
                S &= Chr(w)
            Next
            CHacN(Z - 256) = S.Length
        Catch
            ' On any exception the recorded length is 0, but the characters gathered before the
            ' failure are still returned.
            CHacN(Z - 256) = 0
        End Try

        Return S
    End Function

End Module
