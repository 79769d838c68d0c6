''' <summary>
''' The texts of the screens, read from the language table Lang.txt beside the program: one line
''' "N=text" for each text N.
''' </summary>
Module G_LangChanged
    ''' <summary>
    ''' Stays Nothing until the first LSS call; the table is then filled once and kept, so later
    ''' edits to Lang.txt are not read while the program runs.
    ''' </summary>
    Private LangTable As Dictionary(Of Integer, String)

    ''' <summary>Text N of the language table, read from the file on the first call.</summary>
    Public Function LSS(ByVal N As Integer) As String
        If LangTable Is Nothing Then
            LangTable = New Dictionary(Of Integer, String)
            ' The path is built from the program's base directory, not the current directory, so
            ' the table is found wherever the program is started from.
            For Each L As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Lang.txt"))
                ' InStr counts from 1, so K > 1 needs at least one character before "=". For
                ' example, "1400=Options" gives K = 5, key 1400 and the text "Options". Lines
                ' without "=" or starting with "=" are skipped.
                Dim K As Integer = InStr(L, "=")
                ' A key that appears twice keeps the text of its last line.
                If K > 1 Then LangTable(CInt(Left(L, K - 1))) = Mid(L, K + 1)
            Next
        End If
        Dim S As String = ""
        LangTable.TryGetValue(N, S)
        Return S
    End Function

    ''' <summary>
    ''' Sets the texts of AFoptional from the language table.
    ''' </summary>
    Public Sub LangChanged()
        With AFoptional
            ' Texts 1400 to 1434 follow the controls in order: the title, Label1..23, CheckBox1..9
            ' and RadioButton1..2.
            .Text = LSS(1400)
            .Label1.Text = LSS(1401)
            .Label2.Text = LSS(1402)
            .Label3.Text = LSS(1403)
            .Label4.Text = LSS(1404)
            .Label5.Text = LSS(1405)
            .Label6.Text = LSS(1406)
            .Label7.Text = LSS(1407)
            .Label8.Text = LSS(1408)
            .Label9.Text = LSS(1409)
            .Label10.Text = LSS(1410)
            .Label11.Text = LSS(1411)
            .Label12.Text = LSS(1412)
            .Label13.Text = LSS(1413)
            .Label14.Text = LSS(1414)
            .Label15.Text = LSS(1415)
            .Label16.Text = LSS(1416)
            .Label17.Text = LSS(1417)
            .Label18.Text = LSS(1418)
            .Label19.Text = LSS(1419)
            .Label20.Text = LSS(1420)
            .Label21.Text = LSS(1421)
            .Label22.Text = LSS(1422)
            .Label23.Text = LSS(1423)
            .CheckBox1.Text = LSS(1424)
            .CheckBox2.Text = LSS(1425)
            .CheckBox3.Text = LSS(1426)
            .CheckBox4.Text = LSS(1427)
            .CheckBox5.Text = LSS(1428)
            .CheckBox6.Text = LSS(1429)
            .CheckBox7.Text = LSS(1430)
            .CheckBox8.Text = LSS(1431)
            .CheckBox9.Text = LSS(1432)
            .RadioButton1.Text = LSS(1433)
            .RadioButton2.Text = LSS(1434)
            ' Label24..34 and Label41..51 take the same texts, 1437 to 1447, so the two groups
            ' show matching captions.
            .Label24.Text = LSS(1437)
            .Label25.Text = LSS(1438)
            .Label26.Text = LSS(1439)
            .Label27.Text = LSS(1440)
            .Label28.Text = LSS(1441)
            .Label29.Text = LSS(1442)
            .Label30.Text = LSS(1443)
            .Label31.Text = LSS(1444)
            .Label32.Text = LSS(1445)
            .Label33.Text = LSS(1446)
            .Label34.Text = LSS(1447)
            ' The buttons use 1435 and 1436, which lie between the radio buttons and the label
            ' groups.
            .Button1.Text = LSS(1435)
            .Button2.Text = LSS(1436)
            .Label41.Text = LSS(1437)
            .Label42.Text = LSS(1438)
            .Label43.Text = LSS(1439)
            .Label44.Text = LSS(1440)
            .Label45.Text = LSS(1441)
            .Label46.Text = LSS(1442)
            .Label47.Text = LSS(1443)
            .Label48.Text = LSS(1444)
            .Label49.Text = LSS(1445)
            .Label50.Text = LSS(1446)
            .Label51.Text = LSS(1447)
        End With
    End Sub
End Module
