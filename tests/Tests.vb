''' <summary>
''' The test program: runs each test against the program's own forms and modules, prints
''' "N passed, N failed" and exits with 1 when a test failed.
''' </summary>
Module Tests
    ''' <summary>
    ''' Tallies kept by Run; Main prints them at the end and turns Failed into the exit code.
    ''' </summary>
    Private Passed, Failed As Integer

    <STAThread()>
    Sub Main()
        ' The tests share one set of forms and one WD, so their order matters: later tests use
        ' state left by earlier ones. OkClearsGrid closes AFoptional and therefore runs last.
        A.Show()
        Application.DoEvents()
        Run("start shows 128 empty channels", AddressOf StartShowsEmptyGrid)
        Run("open an image fills the three screens", AddressOf OpenImageFillsScreens)
        Run("ReadToLoad rules: empty, out of band, same TX, DTMF digits", AddressOf ReadToLoadRules)
        Run("DGV_Clear with a count", AddressOf ClearWithCount)
        Run("Optional menu shows the image's settings", AddressOf OptionalShowsImage)
        Run("tone list round trip", AddressOf ToneRoundTrip)
        Run("VFO frequencies held to the band", AddressOf VfoFrequencyHeld)
        Run("frequency key filter", AddressOf FrequencyKeyFilter)
        Run("general settings write their cells", AddressOf SettingsWriteCells)
        Run("Default writes the defaults", AddressOf DefaultWritesDefaults)
        Run("channel count box", AddressOf ChannelCountBox)
        Run("OK with another count clears the grid", AddressOf OkClearsGrid)
        Console.WriteLine(Passed & " passed, " & Failed & " failed")
        Environment.Exit(If(Failed = 0, 0, 1))
    End Sub

    ''' <summary>
    ''' Any exception, including one thrown by Check, counts as a failure and is printed with its
    ''' stack trace; the remaining tests still run.
    ''' </summary>
    Sub Run(ByVal Name As String, ByVal Test As Action)
        Try
            Test()
            Passed += 1
            Console.WriteLine("ok   " & Name)
        Catch ex As Exception
            Failed += 1
            Console.WriteLine("FAIL " & Name & ": " & ex.ToString())
        End Try
    End Sub

    Sub Check(ByVal Cond As Boolean, ByVal What As String)
        If Not Cond Then Throw New Exception(What)
    End Sub

    ''' <summary>Raises a control's event the way Windows Forms does, through its On... method.</summary>
    Sub Raise(ByVal C As Control, ByVal Method As String, ByVal E As EventArgs)
        ' Looks up the protected On... method by name, with the exact runtime type of E as its
        ' parameter type. If no method is found, the Invoke call throws and the test fails.
        C.GetType().GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {E.GetType()}, Nothing).Invoke(C, {E})
    End Sub

    ''' <summary>
    ''' Writes B into row Z from column P onward; for example, Bytes(256, 0, 72) sets WD(0, 256) to
    ''' 72.
    ''' </summary>
    Sub Bytes(ByVal Z As Integer, ByVal P As Integer, ParamArray B() As Byte)
        For i As Integer = 0 To B.Length - 1
            WD(P + i, Z) = B(i)
        Next
    End Sub

    Sub StartShowsEmptyGrid()
        Check(AFCH.MdiParent Is A AndAlso AFCH.Visible, "AFCH is not a shown MDI child of A")
        Check(AFCH.DGV.RowCount = 128, "rows: " & AFCH.DGV.RowCount)
        For i As Integer = 0 To 127
            Check(AFCH.DGV.Item(0, i).Value = i, "row number " & i)
            ' At start every channel row must hold &HFF in all 16 bytes, the empty marker that
            ' WDCheckFF tests.
            Check(WDCheckFF(i, 0, 15), "channel row " & i & " is not &HFF")
        Next
    End Sub

    Sub OpenImageFillsScreens()
        Dim Image(6143) As Byte
        ' Builds a 384-row image: rows 0..127 and 256..383 are filled with &HFF and rows 128..255
        ' with zero, then single rows are patched below.
        For Z As Integer = 0 To 383
            For P As Integer = 0 To 15
                WD(P, Z) = If(Z < 128 OrElse Z >= 256, &HFF, 0)
            Next
        Next
        ' Channel 0: VHF 146.52 MHz RX only, decode 88.5, encode D023N, busy lock and sign list
        ' on, wide, power 1, scan on, PRI index 4, name HOME.
        Bytes(0, 0, &H0, &H20, &H65, &H14, &HFF, &HFF, &HFF, &HFF, &H75, &H3, &H1, &H0, 4, 0, &H5, &H49)
        ' Row 256 holds the name that the grid shows for channel 0, "HOME".
        Bytes(256, 0, Asc("H"), Asc("O"), Asc("M"), Asc("E"))
        ' Channel 1: UHF 446.00625 RX, 441.00625 TX, encode D754I, narrow, high power.
        Bytes(1, 0, &H25, &H6, &H60, &H44, &H25, &H6, &H10, &H44, 0, 0, &HD1, 0, 0, 0, 0, 0)
        Bytes(203, 10, 1, 2, 3, 4, 5, 3)
        Bytes(204, 2, 1)
        ' The DTMF code bytes 1, 2, 3 followed by &HFF are expected to show as "123" in the first
        ' DTMF row.
        Bytes(176, 0, 1, 2, 3, &HFF)
        Bytes(226, 0, 5)
        ' &H09 has bits 0 and 3 set; the checks on CheckBox1, CheckBox8 and CheckBox7 below depend
        ' on this value.
        Bytes(228, 10, &H9, 0, 1)
        Bytes(240, 8, 1, 4, 5, 5, 0, 0, 0, 0)
        ' Bytes 6 and 7 of row 241 are &H9E and &H02, which is &H029E = 670, so CTCSStoSS reads
        ' "67.0".
        Bytes(241, 0, 0, 0, 0, 6, 0, 0, &H9E, &H2)
        ' Flattens WD into file order: byte i comes from column i Mod 16 of row i \ 16, which is
        ' 16 bytes per row and 6144 bytes for 384 rows.
        For i As Integer = 0 To Image.Length - 1
            Image(i) = WD(i Mod 16, i \ 16)
        Next
        ' WD is cleared so that the checks below can only pass if OpenFile loads the file back
        ' into WD.
        Array.Clear(WD, 0, WD.Length)
        Dim FileName As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(FileName, Image)
        F_OpenFile.OpenFile(FileName)
        IO.File.Delete(FileName)

        ' There are 13 columns per channel. Channel 0's tone bytes &H0375 = 885 read as 88.5, and
        ' &H0001 is entry 51, D023N. Channel 1's &H00D1 = 209 = 258 - 155 + 106 is the last entry,
        ' D754I.
        Dim Expect() As String = {"VHF", "146.52", "146.52", "88.5", "D023N", "ON", "Wide", "Low", "ON", "OFF", "ON", "5", "HOME",
                                  "UHF", "446.00625", "441.00625", "OFF", "D754I", "OFF", "Narrow", "High", "OFF", "OFF", "OFF", "1", ""}
        For i As Integer = 0 To Expect.Length - 1
            ' Entry i maps to grid column 1 + i Mod 13 and row i \ 13.
            Dim Cell As Object = AFCH.DGV.Item(1 + i Mod 13, i \ 13).Value
            Check(CStr(Cell) = Expect(i), "channel " & i \ 13 & " column " & 1 + i Mod 13 & ": " & CStr(Cell))
        Next
        With AFDTMF
            Check(.TextBoxID.Text = "12345" AndAlso .PTTONSend.Checked AndAlso Not .PTToffSend.Checked AndAlso .ComboBox1.Text = "100", "DTMF settings")
            Check(.DGV.RowCount = 15 AndAlso .DGV.Item(1, 0).Value = "123", "DTMF codes")
        End With
        With AFoptional
            Check(.ComboBox2.SelectedIndex = 5 AndAlso .RadioButton2.Checked, "squelch or channel mode")
            Check(.CheckBox1.Checked AndAlso .CheckBox8.Checked AndAlso Not .CheckBox7.Checked, "bits of WD(10,228)")
            Check(.TextBox2.Text = "145.50000" AndAlso .ComboBox15.Text = "67.0" AndAlso .ComboBox20.Text = "00.600", "VFO A: " & .TextBox2.Text & " " & .ComboBox15.Text & " " & .ComboBox20.Text)
        End With
    End Sub

    ''' <summary>
    ''' Row 5 has an &amp;HFF RX and must become fully &amp;HFF. Row 6 reads 300 MHz, so its band
    ''' cell stays empty. Row 7's &amp;HFF TX must be given its RX digits "14625000".
    ''' </summary>
    Sub ReadToLoadRules()
        Bytes(5, 0, &HFF, &HFF, &HFF, &HFF, &H0, &H20, &H65, &H14)
        Bytes(6, 0, &H0, &H0, &H0, &H30, &HFF, &HFF, &HFF, &HFF)
        Bytes(7, 0, &H0, &H50, &H62, &H14, &HFF, &HFF, &HFF, &HFF)
        ' From the DTMF bytes 1, 2, 10, 3 only "12" is expected.
        Bytes(177, 0, 1, 2, 10, 3)
        ReadToLoad()
        With AFCH.DGV
            Check(.Item(2, 5).Value = "" AndAlso WDCheckFF(5, 0, 15), "an &HFF channel is not empty")
            Check(.Item(1, 6).Value = "" AndAlso CDbl(.Item(2, 6).Value) = 300, "out of band: " & CStr(.Item(1, 6).Value))
            Check(CDbl(.Item(3, 7).Value) = 146.25 AndAlso RDtoFreq(7, 7, 4) = "14625000", "an &HFF TX does not take RX")
        End With
        Check(AFDTMF.DGV.Item(1, 1).Value = "12", "DTMF code: " & AFDTMF.DGV.Item(1, 1).Value)
    End Sub

    Sub ClearWithCount()
        Bytes(3, 0, 1, 2, 3)
        Bytes(259, 0, 65)
        ' With a count, the grid is cut to 20 rows. Channel 3's row is reset, and so are bytes
        ' 0..5 of its name row 259.
        Ddgv.DGV_Clear(True, 20)
        Check(AFCH.DGV.RowCount = 20, "rows: " & AFCH.DGV.RowCount)
        Check(WDCheckFF(3, 0, 15) AndAlso WDCheckFF(259, 0, 5), "channel 3 is not &HFF")
        Ddgv.DGV_Clear(True)
        Check(AFCH.DGV.RowCount = 128, "rows after DGV_Clear(True): " & AFCH.DGV.RowCount)
    End Sub

    Sub OptionalShowsImage()
        WD(9, 226) = 7
        ' Opening the menu must load AFoptional from WD, so WD(9, 226) = 7 is expected to show up
        ' as ComboBox1's index.
        A.OptionalToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Check(AFoptional.MdiParent Is A AndAlso AFoptional.Visible, "AFoptional is not a shown MDI child of A")
        Check(AFoptional.ComboBox1.SelectedIndex = 7 AndAlso AFoptional.TextBox1.Text = "128", "not loaded from WD")
        Check(AFoptional.Label1.Text = LSS(1401) AndAlso LSS(1401) <> "", "label text")
    End Sub

    Sub ToneRoundTrip()
        With AFoptional.ComboBox15
            Bytes(241, 6, &HFF, &HFF)
            Check(CTCSStoSS(6, 241) = "OFF", "&HFFFF is not OFF")
            ' Selecting each entry writes VFO A's tone into bytes 6 and 7 of row 241, and
            ' CTCSStoSS must read the same text back. The loop runs downward, so it ends on "OFF".
            For i As Integer = .Items.Count - 1 To 0 Step -1
                .SelectedIndex = i
                Check(CTCSStoSS(6, 241) = .Text, "tone " & .Text & " reads " & CTCSStoSS(6, 241))
            Next
            Check(.Items.Count = 259, "tones: " & .Items.Count)
        End With
    End Sub

    Sub VfoFrequencyHeld()
        With AFoptional
            ' Selecting 1 and then 0 makes SelectedIndexChanged fire even if 0 was already chosen,
            ' which sets VFO A to band 0.
            .ComboBox13.SelectedIndex = 1
            .ComboBox13.SelectedIndex = 0
            ' Typed values are held to the band: 100 becomes the VHF low edge 136.00000, and 180
            ' becomes 173.99750. Enter and leaving the box both commit the value.
            For Each T As String() In {({"100", "136.00000"}), ({"150.125", "150.12500"}), ({"180", "173.99750"})}
                .TextBox2.Text = T(0)
                Raise(.TextBox2, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                Check(ABFREQ(240) = T(1) AndAlso WD(10, 241) = 0, "VFO A " & T(0) & ": " & ABFREQ(240))
            Next
            .ComboBox40.SelectedIndex = 0
            .ComboBox40.SelectedIndex = 1
            For Each T As String() In {({"", "400.00000"}), ({"446.5", "446.50000"}), ({"600", "519.99750"})}
                .TextBox5.Text = T(0)
                Raise(.TextBox5, "OnLeave", EventArgs.Empty)
                Check(ABFREQ(242) = T(1) AndAlso WD(10, 243) = 1, "VFO B " & T(0) & ": " & ABFREQ(242))
            Next
            ' A band read from the image is the band that typing holds to.
            WD(10, 241) = 1
            ReadToLoad_optinal()
            .TextBox2.Text = "450"
            Raise(.TextBox2, "OnLeave", EventArgs.Empty)
            Check(ABFREQ(240) = "450.00000", "VFO A UHF: " & ABFREQ(240))
            ' Choosing an offset keeps each VFO's band and tones.
            .ComboBox40.SelectedIndex = 0
            .ComboBox15.SelectedIndex = 1
            .ComboBox38.SelectedIndex = 1
            .ComboBox20.SelectedIndex = 3
            .ComboBox33.SelectedIndex = 3
            Check(WD(10, 241) = 1 AndAlso WD(10, 243) = 0 AndAlso CTCSStoSS(6, 241) = "67.0" AndAlso CTCSStoSS(6, 243) = "67.0", "offset: bands " & WD(10, 241) & " " & WD(10, 243))
        End With
    End Sub

    Sub FrequencyKeyFilter()
        With AFoptional.TextBox2
            ' A digit, or a first point, passes unchanged; a second point or a letter turns
            ' KeyChar into ChrW(0), which drops the key.
            For Each T As String() In {({"145", "5", "5"}), ({"145", ".", "."}), ({"145.5", ".", ChrW(0)}), ({"145", "a", ChrW(0)})}
                .Text = T(0)
                Dim E As New KeyPressEventArgs(T(1))
                Raise(AFoptional.TextBox2, "OnKeyPress", E)
                Check(E.KeyChar = T(2), "key " & T(1) & " after " & T(0))
            Next
        End With
    End Sub

    Sub SettingsWriteCells()
        With AFoptional
            .ComboBox9.SelectedIndex = 4
            .CheckBox7.Checked = True
            .CheckBox1.Checked = False
            .RadioButton1.Checked = True
            .RadioButton2.Checked = True
            ' Starting from the &H09 read at open, clearing bit 0 (CheckBox1) and setting &H10
            ' (CheckBox7) gives &H18.
            Check(WD(3, 226) = 4 AndAlso WD(10, 228) = &H18 AndAlso WD(12, 228) = 1, "cells: " & WD(3, 226) & " " & WD(10, 228) & " " & WD(12, 228))
            ' Switching to Channels and back re-activates AFoptional, and the values set above
            ' must survive that.
            A.ChannelsToolStripMenuItem.PerformClick()
            A.OptionalToolStripMenuItem.PerformClick()
            Application.DoEvents()
            Check(.ComboBox9.SelectedIndex = 4 AndAlso .CheckBox7.Checked AndAlso Not .CheckBox1.Checked AndAlso .RadioButton2.Checked, "lost on activation")
        End With
    End Sub

    Sub DefaultWritesDefaults()
        AFoptional.Button1.PerformClick()
        For Each T As Integer() In {({0, 226, 3}), ({9, 226, 3}), ({14, 226, 2}), ({6, 226, 5}), ({3, 226, 3}), ({8, 226, 1}),
                                    ({4, 227, 5}), ({5, 227, 2}), ({0, 227, 3}), ({13, 227, 3}), ({10, 228, &H19}), ({12, 228, 0}), ({8, 228, 1}), ({4, 228, 5})}
            Check(WD(T(0), T(1)) = T(2), "WD(" & T(0) & "," & T(1) & ") = " & WD(T(0), T(1)))
        Next
    End Sub

    Sub ChannelCountBox()
        With AFoptional.TextBox1
            Dim Message As String = Nothing
            ' A modal message box runs its own message loop, so this timer still ticks while the
            ' box is open. Each tick closes a box titled "RT-5R" and keeps its text.
            Dim Closer As New Timer With {.Interval = 200}
            AddHandler Closer.Tick, Sub()
                                        For Each F As Form In Application.OpenForms
                                            If F.Text = "RT-5R" Then
                                                ' Mono's message box keeps its text in this field.
                                                Message = F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F)
                                                F.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            Closer.Start()
            ' Each row gives the typed text, the text expected afterwards and the expected
            ' message. Message is never reset, so the first three rows also check that no box has
            ' appeared yet.
            For Each T As String() In {({"0", "128", Nothing}), ({"129", "128", Nothing}), ({"64", "64", Nothing}), ({"6x", "128", LSS(1448)})}
                .Text = T(0)
                Raise(AFoptional.TextBox1, "OnLostFocus", EventArgs.Empty)
                Check(.Text = T(1) AndAlso Message = T(2), "count " & T(0) & " gives " & .Text & " and message " & Message)
            Next
            Closer.Dispose()
            Check(LSS(1448).StartsWith("The number of channels"), "message 1448: " & LSS(1448))
        End With
    End Sub

    Sub OkClearsGrid()
        ' Holding the instance lets IsDisposed be checked on the form that was closed; naming
        ' AFoptional again after it is closed would give a new default instance.
        Dim Form As AFoptional = AFoptional
        Form.TextBox1.Text = "50"
        ' OK with a count of 50 must cut the grid to 50 rows and reset channel 0 to &HFF.
        Form.Button2.PerformClick()
        Check(AFCH.DGV.RowCount = 50 AndAlso WDCheckFF(0, 0, 15), "rows: " & AFCH.DGV.RowCount)
        Check(Form.IsDisposed, "AFoptional is still open")
    End Sub
End Module
