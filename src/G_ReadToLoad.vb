''' <summary>
''' Copies the radio memory image held in WD onto three forms: the AFCH channel grid, the AFDTMF
''' form and the AFoptional settings form. ReadToLoad fills the 128 channel rows, then the DTMF
''' controls, and ends by calling ReadToLoad_optinal, so one call refreshes all three. Each channel
''' uses WD bytes 0–15 of its own row, with its name in CHname at row + 256. DTMF and global
''' settings live in fixed rows (176–190, 203, 204, 226–228, 241, 243). Forminit is held True while
''' controls are filled. Many readers also repair WD, resetting out-of-range values to 0 or
''' normalizing flags to 1, so loading can change the image.
''' </summary>
Module G_ReadToLoad更新介面控件

    ''' <summary>
    ''' Blanks grid row Z and its bytes in WD. It marks the channel inactive in CHac, empties every
    ''' cell after column 0, and fills the channel's 16 bytes and its name bytes with &amp;HFF. Any
    ''' exception is swallowed; in that case Forminit stays True.
    ''' </summary>
    Sub DGVclearline(ByVal Z As Integer)
        Try
            With AFCH
                Forminit = True
                CHac(Z) = 0
                .DGV.Rows(Z).Cells(0).Style.BackColor = AFCH_ChannelNo_backcolor
                For Col = 1 To .DGV.Columns.Count - 1
                    .DGV.Item(Col, Z).Value = ""
                    ' Column 2's ReadOnly state is left unchanged. Every other cleared cell is
                    ' locked until a frequency is loaded for the row.
                    If Col = 2 Then
                        Continue For
                    Else
                        .DGV.Item(Col, Z).ReadOnly = True
                    End If
                Next
                For P = 0 To &HF
                    WD(P, Z) = &HFF
                Next
                ' Name bytes sit in row Z + &H100, which is the same +256 offset that ReadToLoad
                ' uses when it reads CHname.
                For P = 0 To CHnameLen - 1
                    WD(P, Z + &H100) = &HFF
                Next
                Forminit = False
            End With
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Fills the 128-row channel grid from WD, then the DTMF form, then the optional form. Only the
    ''' channel loop is inside Try; an exception in the DTMF part propagates to the caller.
    ''' </summary>
    Public Sub ReadToLoad()
        Dim Rfeq As String

        Dim Tfeq As String
        Dim TEMP1 As Byte
        Dim TEMP2 As Byte
        Dim tt As String
        Try
            With AFCH
                '    WITHFORMinit
                Forminit = True
                ' The last grid column index. Columns 2 through this index are unlocked for rows
                ' that hold a valid frequency.
                Dim RD8栏位顺序 = 13
                Dim Band As Integer
                Dim RR As Double
                ' The row index, the channel index and i are all the same value, so WD(…, i) and
                ' WD(…, CH) address the same row.
                For i = 0 To 127
                    Dim z = i
                    Dim CH = i
                    If WDCheckFF(i, 0, 3) Then
                        DGVclearline(z)
                    Else
                        ' The receive frequency is built from bytes 3 down to 0 of the channel
                        ' row.
                        Rfeq = RDtoFreq(CH, 3, 0)

                        .DGV.Rows(z).Cells(0).Style.BackColor = AFCH_ChannelNo_backcolor
                        Try
                            ' A string that CDbl cannot parse becomes RR = 0, so the row is
                            ' cleared exactly like an empty channel.
                            RR = CDbl(Rfeq) / CHdotN
                        Catch ex As Exception
                            RR = 0
                        End Try

                        If RR = 0 Then
                            Call DGVclearline(z)
                            GoTo continueNext
                        End If
                        ' Band is the value left by FreqRangeCheck and is used only to pick the
                        ' column 1 item. Runcode keeps the range result.
                        Runcode = FreqRangeCheck(RR, Band)
                        ' FreqRangeCheck's Band is used as an index into Column1. A value of
                        ' -1 leaves column 1 blank.
                        If Band = -1 Then
                            .DGV.Item(1, z).Value = ""
                        Else
                            .DGV.Item(1, z).Value = .Column1.Items(Band)
                        End If
                        ' Starts at j = 1 but skips it, so column 1 keeps its ReadOnly state while
                        ' columns 2–13 become editable.
                        For j = 1 To RD8栏位顺序
                            If j = 1 Then

                            Else
                                .DGV.Item(j, z).ReadOnly = False
                            End If
                        Next
                        .DGV.Item(2, z).Value = RR
                        ' Marks the channel active. DGVclearline sets this back to 0.
                        CHac(z) = &H1
                        ' The transmit frequency comes from bytes 7 down to 4 of the same row.
                        Tfeq = RDtoFreq(CH, 7, 4)
                        ' Blank markers (all F or all 0, in 6- or 8-digit form) mean simplex. The
                        ' receive value is shown as the transmit value, and bytes 0–3 are copied
                        ' into 4–7 so that WD holds the same transmit frequency the grid shows.
                        If Tfeq <> "FFFFFFFF" AndAlso Tfeq <> "00000000" AndAlso Tfeq <> "FFFFFF" AndAlso Tfeq <> "000000" Then

                        Else
                            .DGV.Item(3, z).Value = .DGV.Item(2, z).Value
                            For j = 0 To 3
                                WD(j + 4, z) = WD(j, z)
                            Next
                            GoTo TxFreqDone
                        End If
                        Try
                            RR = CDbl(Tfeq) / CHdotN
                        Catch ex As Exception
                            RR = 0
                        End Try

                        ' An unparsable or out-of-range transmit value also falls back to the
                        ' receive value in the grid. Unlike the blank case, bytes 4–7 in WD are
                        ' left as read. This call also overwrites Band.
                        If FreqRangeCheck(RR, Band) = False Then
                            .DGV.Item(3, z).Value = .DGV.Item(2, z).Value
                        Else
                            .DGV.Item(3, z).Value = RR
                        End If
TxFreqDone:
                        ' Skips the rest of the row if column 2 was never set. The loop continues
                        ' with the next channel.
                        If .DGV.Item(2, z).Value = Nothing Then Continue For
                        Try
                            Forminit = True
                            ' Tone columns are decoded from bytes 8 and 10 of the channel row. A
                            ' decoding failure leaves both cells as they were.
                            .DGV.Item(4, z).Value = H_ReadToLoad.CTCSStoSS(8, CH)
                            .DGV.Item(5, z).Value = H_ReadToLoad.CTCSStoSS(10, CH)
                        Catch ex As Exception

                        End Try


                        ' BUSYLOCK
                        .DGV.Item(6, z).Value = .Column6.Items(WD(14, i) And 1)

                        ' Byte 15 is a flag byte. The wide/narrow, power, scan and column-10
                        ' settings each read different bits of it. Bit 0 of byte 14 picks the
                        ' column 6 item.
                        TEMP1 = WD(15, i)


                        ' WIDE/NARROW
                        TEMP2 = &H0
                        ' The bit is inverted: when bit 6 is set, item 0 is chosen. For example,
                        ' &H40 gives index 0 and &H00 gives index 1.
                        If (TEMP1 And 64) = 0 Then
                            TEMP2 = 1
                        End If
                        .DGV.Item(7, z).Value = .Column7.Items(TEMP2)

                        ' POWER
                        Try
                            ' The low two bits give index 0–3. If Column8 has fewer items, the
                            ' index is out of range and the catch selects item 0.
                            TEMP2 = TEMP1 And &H3
                            .DGV.Item(8, z).Value = .Column8.Items(TEMP2)
                        Catch ex As Exception
                            .DGV.Item(8, z).Value = .Column8.Items(&H0)
                        End Try

                        ' SCAN
                        Try
                            ' Isolates bit 3 as 0 or 1. For example, &H0A And &H08 = 8, and 8 \ 8
                            ' = 1, so item 1 is chosen.
                            TEMP2 = (TEMP1 And &H8) \ &H8
                            If TEMP2 = 0 Then
                                .DGV.Item(9, z).Value = .Column9.Items(&H0)
                            Else
                                .DGV.Item(9, z).Value = .Column9.Items(&H1)
                            End If
                        Catch ex As Exception
                            .DGV.Item(9, z).Value = .Column9.Items(&H0)
                        End Try

                        ' TOT/APRS/DTMF

                        Try
                            ' Bit 2 of byte 15 chooses between the two items of column 10.
                            TEMP2 = TEMP1 And &H4
                            If TEMP2 = 0 Then
                                .DGV.Item(10, z).Value = .Column10.Items(&H0)
                            Else
                                .DGV.Item(10, z).Value = .Column10.Items(&H1)
                            End If
                        Catch ex As Exception
                            .DGV.Item(10, z).Value = .Column10.Items(&H0)
                        End Try

                        ' SIGN LIST

                        Try
                            ' Bit 2 of byte 14 gives index 0 or 1. For example, &H05 gives 1.
                            .DGV.Item(11, z).Value = .Column11.Items((WD(14, CH) And &H4) \ &H4)
                        Catch ex As Exception
                            .DGV.Item(11, z).Value = .Column11.Items(&H0)
                        End Try


                        ' PRI

                        Try
                            ' Priority values above 14 are rewritten to 0 in WD, which keeps the
                            ' stored byte in the range 0–14. If the index still exceeds Column12's
                            ' items, the catch stores 0 as well.
                            If WD(12, CH) > 14 Then
                                WD(12, CH) = 0
                            End If
                            .DGV.Item(12, z).Value = .Column12.Items(WD(12, CH))
                        Catch ex As Exception
                            .DGV.Item(12, z).Value = .Column12.Items(&H0)
                            WD(12, CH) = 0
                        End Try

                        ' The name comes from CHname at channel + 256, the same row offset that
                        ' DGVclearline blanks.
                        .DGV.Item(13, z).Value = CHname(CH + 256)
                    End If
continueNext:
                Next
                Forminit = False
            End With

        Catch ex As Exception

        End Try

        '------------------DTMF

        With AFDTMF
            '   WITHFORMinit
            Forminit = True
            ' The DTMF ID is the decimal digits stored in bytes 10–14 of row 203. WDtoSSS stops at
            ' the first non-digit, so a blank field yields "" and the default "80808" is shown.
            tt = WDtoSSS(203, 10, 14)
            If tt = "" Then
                tt = "80808"
            End If
            .TextBoxID.Text = tt
            ' Bit 0 set means the PTT-on option is checked.
            If (WD(15, 203) And 1) = 0 Then
                .PTTONSend.Checked = False
            Else
                .PTTONSend.Checked = True
            End If
            ' The PTT-off bit has the opposite sense: a clear bit 1 checks the box. For example,
            ' &H01 checks both boxes, while &H02 checks neither.
            If (WD(15, 203) And 2) <> 0 Then
                .PTToffSend.Checked = False
            Else
                .PTToffSend.Checked = True
            End If
            ' TEMP2 is a Byte, so a stored 255 is a valid value but far past the combo's item
            ' count. The SelectedIndex setter then throws, and the catch selects item 0 and writes
            ' 0 back to WD.
            TEMP2 = WD(2, 204)
            Try
                .ComboBox1.SelectedIndex = TEMP2
            Catch ex As Exception
                .ComboBox1.SelectedIndex = 0
                WD(2, 204) = 0
            End Try
            TEMP2 = WD(3, 204)
            Try
                .ComboBox2.SelectedIndex = TEMP2
            Catch ex As Exception
                .ComboBox2.SelectedIndex = 0
                WD(3, 204) = 0
            End Try
        End With

        'DTMF BB TAB
        With AFDTMF
            '   WITHFORMinit
            Forminit = True
            ' Forminit is raised again after DTMFDGV_Clear. This ensures the following cell writes
            ' happen with the flag set, however that call leaves it.
            Call DTMFDGV_Clear()
            Forminit = True
            Try
                For i = 0 To 14
                    ' Grid rows 0–14 take their codes from WD rows 176–190, using up to five
                    ' digits (bytes 0–4) each.
                    tt = WDtoSSS(176 + i, 0, 4)
                    .DGV.Item(1, i).Value = tt
                Next
            Catch ex As Exception

            End Try
            ' Forminit is cleared only after focus moves, so the focus change also happens while
            ' loading is flagged.
            .BNDefault.Focus()
            Forminit = False
        End With

        ' The optional form is filled last, after the channel grid. This matters because it reads
        ' AFCH.DGV.RowCount.
        ReadToLoad_optinal()
    End Sub

    ''' <summary>
    ''' Loads global settings from rows 226–228 and the two per-band records in rows 241 and 243
    ''' into AFoptional. Out-of-range values are zeroed in WD, and nonzero flags are stored back as
    ''' 1.
    ''' </summary>
    Public Sub ReadToLoad_optinal()
        Dim TEMP1 As Byte
        Dim TEMP2 As Byte
        With AFoptional
            '   WITHFORMinit
            Forminit = True
            Try
                ' Items.Count - 1 is converted to Byte for RangeCheckWD. An empty combo gives -1,
                ' which overflows that conversion; the exception is caught and the selection is
                ' left unchanged.
                .ComboBox1.SelectedIndex = RangeCheckWD(9, 226, .ComboBox1.Items.Count - 1)
            Catch ex As Exception

            End Try
            Try
                .ComboBox2.SelectedIndex = RangeCheckWD(0, 226, .ComboBox2.Items.Count - 1)
            Catch ex As Exception

            End Try
            Try
                .ComboBox3.SelectedIndex = RangeCheckWD(4, 226, .ComboBox3.Items.Count - 1)
            Catch ex As Exception

            End Try
            Try
                .ComboBox4.SelectedIndex = RangeCheckWD(14, 226, .ComboBox4.Items.Count - 1)
            Catch ex As Exception

            End Try
            Try
                .ComboBox5.SelectedIndex = RangeCheckWD(6, 226, .ComboBox5.Items.Count - 1)
            Catch ex As Exception

            End Try
            ' Any nonzero value selects RadioButton2 and is normalized to 1 in WD.
            TEMP2 = WD(12, 228)
            If TEMP2 = 0 Then
                .RadioButton1.Checked = True
            Else
                .RadioButton2.Checked = True
                WD(12, 228) = 1
            End If
            ' Shows the number of rows in the channel grid, not a value from WD.
            .TextBox1.Text = AFCH.DGV.RowCount
            TEMP2 = WD(10, 228)
            ' Only bit 0 is tested here, because byte 10 of row 228 also holds the bits for
            ' CheckBox7 and CheckBox8. For that reason this byte is never normalized.
            If (TEMP2 And 1) = 0 Then
                .CheckBox1.Checked = False
            Else
                .CheckBox1.Checked = True
            End If
            TEMP2 = WD(8, 228)
            ' This pattern repeats for CheckBox2–6 and CheckBox9: zero means unchecked, and any
            ' other value checks the box and is stored back as 1.
            If TEMP2 = 0 Then
                .CheckBox2.Checked = False
            Else
                .CheckBox2.Checked = True
                WD(8, 228) = 1
            End If
            Try
                ' If RangeCheckWD or the SelectedIndex setter throws, the byte is forced to 0 and
                ' item 0 is selected, keeping WD and the combo in agreement.
                .ComboBox6.SelectedIndex = RangeCheckWD(5, 227, .ComboBox6.Items.Count - 1)
            Catch ex As Exception
                WD(5, 227) = 0
                .ComboBox6.SelectedIndex = WD(5, 227)
            End Try
            Try
                .ComboBox7.SelectedIndex = RangeCheckWD(6, 227, .ComboBox7.Items.Count - 1)
            Catch ex As Exception
                WD(6, 227) = 0
                .ComboBox7.SelectedIndex = WD(6, 227)
            End Try
            Try
                .ComboBox8.SelectedIndex = RangeCheckWD(0, 227, .ComboBox8.Items.Count - 1)
            Catch ex As Exception
                WD(0, 227) = 0
                .ComboBox8.SelectedIndex = WD(0, 227)
            End Try
            Try
                .ComboBox9.SelectedIndex = RangeCheckWD(3, 226, .ComboBox9.Items.Count - 1)
            Catch ex As Exception
                WD(3, 226) = 0
                .ComboBox9.SelectedIndex = WD(3, 226)
            End Try
            Try
                .ComboBox10.SelectedIndex = RangeCheckWD(2, 227, .ComboBox10.Items.Count - 1)
            Catch ex As Exception
                WD(2, 227) = 0
                .ComboBox10.SelectedIndex = WD(2, 227)
            End Try
            Try
                .ComboBox11.SelectedIndex = RangeCheckWD(3, 227, .ComboBox11.Items.Count - 1)
            Catch ex As Exception
                WD(3, 227) = 0
                .ComboBox11.SelectedIndex = WD(3, 227)
            End Try
            Try
                .ComboBox12.SelectedIndex = RangeCheckWD(4, 227, .ComboBox12.Items.Count - 1)
            Catch ex As Exception
                WD(4, 227) = 0
                .ComboBox12.SelectedIndex = WD(4, 227)
            End Try
            TEMP2 = WD(13, 228)
            If TEMP2 = 0 Then
                .CheckBox3.Checked = False
            Else
                .CheckBox3.Checked = True
                WD(13, 228) = 1
            End If
            TEMP2 = WD(8, 227)
            If TEMP2 = 0 Then
                .CheckBox4.Checked = False
            Else
                .CheckBox4.Checked = True
                WD(8, 227) = 1
            End If
            TEMP2 = WD(7, 227)
            If TEMP2 = 0 Then
                .CheckBox5.Checked = False
            Else
                .CheckBox5.Checked = True
                WD(7, 227) = 1
            End If
            TEMP2 = WD(8, 226)
            If TEMP2 = 0 Then
                .CheckBox6.Checked = False
            Else
                .CheckBox6.Checked = True
                WD(8, 226) = 1
            End If
            Try
                .ComboBox22.SelectedIndex = RangeCheckWD(13, 227, .ComboBox22.Items.Count - 1)
            Catch ex As Exception
                WD(13, 227) = 0
                .ComboBox22.SelectedIndex = WD(13, 227)
            End Try
            Try
                .ComboBox23.SelectedIndex = RangeCheckWD(14, 227, .ComboBox23.Items.Count - 1)
            Catch ex As Exception
                WD(14, 227) = 0
                .ComboBox23.SelectedIndex = WD(14, 227)
            End Try
            Try
                .ComboBox24.SelectedIndex = RangeCheckWD(15, 227, .ComboBox24.Items.Count - 1)
            Catch ex As Exception
                WD(15, 227) = 0
                .ComboBox24.SelectedIndex = WD(15, 227)
            End Try
            Try
                .ComboBox28.SelectedIndex = RangeCheckWD(6, 228, .ComboBox28.Items.Count - 1)
            Catch ex As Exception
                WD(6, 228) = 0
                .ComboBox28.SelectedIndex = WD(6, 228)
            End Try
            Try
                .ComboBox25.SelectedIndex = RangeCheckWD(3, 228, .ComboBox25.Items.Count - 1)
            Catch ex As Exception
                WD(3, 228) = 0
                .ComboBox25.SelectedIndex = WD(3, 228)
            End Try
            Try
                .ComboBox26.SelectedIndex = RangeCheckWD(4, 228, .ComboBox26.Items.Count - 1)
            Catch ex As Exception
                WD(4, 228) = 0
                .ComboBox26.SelectedIndex = WD(4, 228)
            End Try
            Try
                .ComboBox27.SelectedIndex = RangeCheckWD(5, 228, .ComboBox27.Items.Count - 1)
            Catch ex As Exception
                WD(5, 228) = 0
                .ComboBox27.SelectedIndex = WD(5, 228)
            End Try
            TEMP2 = WD(7, 226)
            If TEMP2 = 0 Then
                .CheckBox9.Checked = False
            Else
                .CheckBox9.Checked = True
                WD(7, 226) = 1
            End If
            Try
                .ComboBox29.SelectedIndex = RangeCheckWD(0, 228, .ComboBox29.Items.Count - 1)
            Catch ex As Exception
                WD(0, 228) = 0
                .ComboBox29.SelectedIndex = WD(0, 228)
            End Try
            ' Bit 4 of row 228's byte 10 drives CheckBox7 and bit 3 drives CheckBox8. For example,
            ' &H18 checks both boxes.
            TEMP2 = (WD(10, 228) And 16) \ 16
            If TEMP2 = 0 Then
                .CheckBox7.Checked = False
            Else
                .CheckBox7.Checked = True
            End If
            TEMP2 = (WD(10, 228) And 8) \ 8
            If TEMP2 = 0 Then
                .CheckBox8.Checked = False
            Else
                .CheckBox8.Checked = True
            End If

            Try
                .ComboBox30.SelectedIndex = RangeCheckWD(7, 228, .ComboBox30.Items.Count - 1)
            Catch ex As Exception
                WD(7, 228) = 0
                .ComboBox30.SelectedIndex = WD(7, 228)
            End Try
            Try
                .ComboBox31.SelectedIndex = RangeCheckWD(2, 228, .ComboBox31.Items.Count - 1)
            Catch ex As Exception
                WD(2, 228) = 0
                .ComboBox31.SelectedIndex = WD(2, 228)
            End Try

            ' Row 241 holds the first band record and row 243 holds the second. Both are decoded
            ' by identical steps into two mirrored sets of controls.
            Dim CHPA = 241

            Forminit = True

            ' ABFREQ is indexed one below the record row, so this reads ABFREQ(240).
            .TextBox2.Text = ABFREQ(CHPA - 1)

            ' Byte 10 selects the band. Zero means the lower range; any other value is stored as 1
            ' and selects the upper range. The same value is copied to A_dim.Aband.
            If WD(10, CHPA) = 0 Then
                .ComboBox13.SelectedIndex = 0
                .TextBox3.Text = "136 - 173.99750"
            Else
                WD(10, CHPA) = 1
                .ComboBox13.SelectedIndex = 1
                .TextBox3.Text = "400 - 519.99750"
            End If
            A_dim.Aband = WD(10, CHPA)

            TEMP1 = WD(15, CHPA) '  POWER
            ' Bit 7 of byte 15 gives power index 0 or 1. For example, &H80 gives 1.
            TEMP2 = (TEMP1 And 128) \ 128
            Try
                .ComboBox14.SelectedIndex = TEMP2
            Catch ex As Exception

            End Try
            ' WBTX LOWPWR
            Try
                ' The tone combos are set by item value rather than by index, using the strings
                ' decoded from bytes 6 and 8.
                .ComboBox15.SelectedItem = CTCSStoSS(6, CHPA)
            Catch ex As Exception

            End Try


            Try
                .ComboBox16.SelectedItem = CTCSStoSS(8, CHPA)
            Catch ex As Exception

            End Try


            ' Bit 6 of byte 15 chooses item 0 when clear and item 1 when set. Note that this is
            ' the opposite sense from the channel grid's column 7.
            TEMP2 = WD(15, CHPA) And &H40
            If (TEMP2 = 0) Then
                .ComboBox17.SelectedIndex = 0
            Else
                .ComboBox17.SelectedIndex = 1
            End If

            Try
                ' The high nibble of byte 14 gives the index. For example, &H63 gives 6. On
                ' failure only that nibble is cleared, which keeps the low four bits intact.
                TEMP2 = (WD(14, CHPA) And &HF0) \ 16
                .ComboBox18.SelectedIndex = TEMP2
            Catch ex As Exception
                WD(14, CHPA) = WD(14, CHPA) And &HF
                .ComboBox18.SelectedIndex = 0
            End Try

            Try
                ' Bits 4–5 of byte 12 give index 0–3. For example, &H25 And &H30 = &H20, and &H20
                ' \ &H10 = 2. On failure only those two bits are cleared.
                TEMP2 = (WD(12, CHPA) And &H30) \ &H10
                .ComboBox19.SelectedIndex = TEMP2
            Catch ex As Exception
                WD(12, CHPA) = WD(12, CHPA) And &HCF
                .ComboBox19.SelectedIndex = 0
            End Try
            Try
                ' Bytes 1–5 are joined as decimal text, then divided by 5 to get the index. For
                ' example, bytes 0,0,6,0,0 give "00600", which is 600, and 600 \ 5 = 120.
                Dim OffsetDigits = WD(1, CHPA) & WD(2, CHPA) & WD(3, CHPA) & WD(4, CHPA) & WD(5, CHPA)
                Dim OffsetIndex = CInt(OffsetDigits) \ 5
                .ComboBox20.SelectedIndex = OffsetIndex
            Catch ex As Exception
                ' When the digits don't parse, fit in an Integer, or give a valid index, bytes 0
                ' through 5 are all zeroed. This includes byte 0, which is not part of the offset.
                For i = 0 To 5
                    WD(i, CHPA) = 0
                Next
                .ComboBox20.SelectedIndex = 0
            End Try


            Try
                ' The low nibble of byte 12 gives the index. On failure only the low nibble is
                ' cleared, which preserves the bits read by ComboBox19.
                TEMP2 = WD(12, CHPA) And &HF
                .ComboBox21.SelectedIndex = TEMP2
            Catch ex As Exception
                WD(12, CHPA) = WD(12, CHPA) And &HF0
                .ComboBox21.SelectedIndex = 0
            End Try

            ' The second record repeats every step above for row 243. It uses TextBox5, TextBox4,
            ' ComboBox40 down to ComboBox32, and A_dim.Bband.
            CHPA = 243
            .TextBox5.Text = ABFREQ(CHPA - 1)
            If WD(10, CHPA) = 0 Then
                .ComboBox40.SelectedIndex = 0
                .TextBox4.Text = "136 - 173.99750"
            Else
                WD(10, CHPA) = 1
                .ComboBox40.SelectedIndex = 1
                .TextBox4.Text = "400 - 519.99750"
            End If
            A_dim.Bband = WD(10, CHPA)

            TEMP1 = WD(15, CHPA) '  POWER
            TEMP2 = (TEMP1 And 128) \ 128
            Try
                .ComboBox39.SelectedIndex = TEMP2
            Catch ex As Exception

            End Try
            ' WBTX LOWPWR
            Try
                .ComboBox38.SelectedItem = CTCSStoSS(6, CHPA)
            Catch ex As Exception

            End Try


            Try
                .ComboBox37.SelectedItem = CTCSStoSS(8, CHPA)
            Catch ex As Exception

            End Try


            TEMP2 = WD(15, CHPA) And &H40
            If (TEMP2 = 0) Then
                .ComboBox36.SelectedIndex = 0
            Else
                .ComboBox36.SelectedIndex = 1
            End If

            Try
                TEMP2 = (WD(14, CHPA) And &HF0) \ 16
                .ComboBox35.SelectedIndex = TEMP2
            Catch ex As Exception
                WD(14, CHPA) = WD(14, CHPA) And &HF
                .ComboBox35.SelectedIndex = 0
            End Try

            Try
                TEMP2 = (WD(12, CHPA) And &H30) \ &H10
                .ComboBox34.SelectedIndex = TEMP2
            Catch ex As Exception
                WD(12, CHPA) = WD(12, CHPA) And &HCF
                .ComboBox34.SelectedIndex = 0
            End Try
            Try
                Dim OffsetDigits = WD(1, CHPA) & WD(2, CHPA) & WD(3, CHPA) & WD(4, CHPA) & WD(5, CHPA)
                Dim OffsetIndex = CInt(OffsetDigits) \ 5
                .ComboBox33.SelectedIndex = OffsetIndex
            Catch ex As Exception
                For i = 0 To 5
                    WD(i, CHPA) = 0
                Next
                .ComboBox33.SelectedIndex = 0
            End Try

            Try
                TEMP2 = WD(12, CHPA) And &HF
                .ComboBox32.SelectedIndex = TEMP2
            Catch ex As Exception
                WD(12, CHPA) = WD(12, CHPA) And &HF0
                .ComboBox32.SelectedIndex = 0
            End Try

        End With
        ' This single reset covers both the global settings and the two band records.
        Forminit = False
    End Sub


    ''' <summary>
    ''' Puts fixed default selections and texts into AFoptional without writing WD. Forminit is not
    ''' raised first; it is only cleared at the end.
    ''' </summary>
    Sub Optinal_DefaultSetting()
        With AFoptional

            .ComboBox1.SelectedIndex = 3
            .ComboBox2.SelectedIndex = 3
            .ComboBox3.SelectedIndex = 0
            .ComboBox4.SelectedIndex = 2
            .ComboBox5.SelectedIndex = 5
            .RadioButton1.Checked = True
            .RadioButton2.Checked = False
            .TextBox1.Text = 128
            .CheckBox1.Checked = True
            .CheckBox2.Checked = True
            .ComboBox6.SelectedIndex = 2
            .ComboBox7.SelectedIndex = 2
            .ComboBox8.SelectedIndex = 3
            .ComboBox9.SelectedIndex = 3
            .ComboBox10.SelectedIndex = 0
            .ComboBox11.SelectedIndex = 0
            .ComboBox12.SelectedIndex = 5
            .CheckBox3.Checked = False
            .CheckBox4.Checked = False
            .CheckBox5.Checked = False
            .CheckBox6.Checked = True

            .ComboBox22.SelectedIndex = 3
            .ComboBox23.SelectedIndex = 1
            .ComboBox24.SelectedIndex = 2
            .ComboBox28.SelectedIndex = 1
            .ComboBox25.SelectedIndex = 1
            .ComboBox26.SelectedIndex = 5
            .ComboBox27.SelectedIndex = 0
            .CheckBox9.Checked = False
            .ComboBox29.SelectedIndex = 0
            .CheckBox7.Checked = True
            .CheckBox8.Checked = True

            .ComboBox30.SelectedIndex = 0
            .ComboBox31.SelectedIndex = 0
            ' These band defaults match the lower-band text that ReadToLoad_optinal shows when
            ' byte 10 is zero.
            .ComboBox13.SelectedIndex = 0
            .TextBox3.Text = "136 - 173.99750"
            .TextBox2.Text = "150.12500"
            .ComboBox14.SelectedIndex = 0
            .ComboBox15.SelectedIndex = 0
            .ComboBox16.SelectedIndex = 0
            .ComboBox17.SelectedIndex = 0
            .ComboBox18.SelectedIndex = 6

            .ComboBox19.SelectedIndex = 0
            .ComboBox20.SelectedIndex = 0
            .ComboBox21.SelectedIndex = 0
            .ComboBox40.SelectedIndex = 0
            .TextBox4.Text = "136 - 173.99750"
            .TextBox5.Text = "137.00000"
            .ComboBox39.SelectedIndex = 0
            .ComboBox38.SelectedIndex = 0
            .ComboBox37.SelectedIndex = 0
            .ComboBox36.SelectedIndex = 0
            .ComboBox35.SelectedIndex = 6

            .ComboBox34.SelectedIndex = 0
            .ComboBox33.SelectedIndex = 0
            .ComboBox32.SelectedIndex = 0

        End With
        ' This leaves Forminit False even if a caller had set it True beforehand.
        Forminit = False
    End Sub

    ''' <summary>
    ''' Returns byte P of row Z, first overwriting it with 0 in WD if it exceeds MX. For example, a
    ''' stored 7 with MX = 5 returns 0 and leaves 0 in WD, while a stored 5 returns 5.
    ''' </summary>
    Function RangeCheckWD(ByVal P As Integer, ByVal Z As Integer, ByVal MX As Byte) As Byte
        If WD(P, Z) > MX Then WD(P, Z) = 0
        Return WD(P, Z)
    End Function

    ''' <summary>
    ''' Builds a digit string from bytes P1 to P2 of row Z. Reading stops at the first &amp;HFF or
    ''' any value outside 0–9, so only the leading run of digits is returned.
    ''' </summary>
    Function WDtoSSS(ByVal Z As Integer, ByVal P1 As Integer, ByVal P2 As Integer) As String
        WDtoSSS = ""
        Dim TEMP As Byte
        For K = P1 To P2
            TEMP = WD(K, Z)

            Select Case TEMP
                Case &HFF
                    Return WDtoSSS
                Case 0 To 9
                    ' Adding &H30 turns a stored 0–9 into its character. For example, bytes 8,0,8
                    ' become "808", and bytes 1,2,&HFF become "12".
                    WDtoSSS = WDtoSSS & Chr(TEMP + &H30)
                Case Else
                    Return WDtoSSS
            End Select
        Next

        Return WDtoSSS
    End Function

End Module
