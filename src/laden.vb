''' <summary>
''' This form loads a saved Mivovel system file into the shared row arrays and shows what it read.
''' </summary>
Public Class laden

    ''' <summary>
    ''' The load runs as soon as the form opens. Cancelling the dialog or giving an empty name
    ''' leaves the form without loaded rows.
    ''' </summary>
    Private Sub laden_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim t As Integer
        Dim text As String
        Dim zeile As String
        Dim reader As System.IO.BinaryReader
        Dim stream As System.IO.FileStream
        Dim filename As String
        'Variante 5-stellig
        Vs(1) = "00000"
        ' Vs(n) holds n - 1 written as five base-3 digits, so each entry stands for five tips of
        ' 0, 1 or 2. For example, Vs(14) = "00111" because 13 = 9 + 3 + 1. Only indexes 1 to 243
        ' are filled here, so a file byte of 0 or above 243 does not map to a filled entry.
        Vs(2) = "00001"
        Vs(3) = "00002"
        Vs(4) = "00010"
        Vs(5) = "00011"
        Vs(6) = "00012"
        Vs(7) = "00020"
        Vs(8) = "00021"
        Vs(9) = "00022"
        Vs(10) = "00100"
        Vs(11) = "00101"
        Vs(12) = "00102"
        Vs(13) = "00110"
        Vs(14) = "00111"
        Vs(15) = "00112"
        Vs(16) = "00120"
        Vs(17) = "00121"
        Vs(18) = "00122"
        Vs(19) = "00200"
        Vs(20) = "00201"
        Vs(21) = "00202"
        Vs(22) = "00210"
        Vs(23) = "00211"
        Vs(24) = "00212"
        Vs(25) = "00220"
        Vs(26) = "00221"
        Vs(27) = "00222"
        Vs(28) = "01000"
        Vs(29) = "01001"
        Vs(30) = "01002"
        Vs(31) = "01010"
        Vs(32) = "01011"
        Vs(33) = "01012"
        Vs(34) = "01020"
        Vs(35) = "01021"
        Vs(36) = "01022"
        Vs(37) = "01100"
        Vs(38) = "01101"
        Vs(39) = "01102"
        Vs(40) = "01110"
        Vs(41) = "01111"
        Vs(42) = "01112"
        Vs(43) = "01120"
        Vs(44) = "01121"
        Vs(45) = "01122"
        Vs(46) = "01200"
        Vs(47) = "01201"
        Vs(48) = "01202"
        Vs(49) = "01210"
        Vs(50) = "01211"
        Vs(51) = "01212"
        Vs(52) = "01220"
        Vs(53) = "01221"
        Vs(54) = "01222"
        Vs(55) = "02000"
        Vs(56) = "02001"
        Vs(57) = "02002"
        Vs(58) = "02010"
        Vs(59) = "02011"
        Vs(60) = "02012"
        Vs(61) = "02020"
        Vs(62) = "02021"
        Vs(63) = "02022"
        Vs(64) = "02100"
        Vs(65) = "02101"
        Vs(66) = "02102"
        Vs(67) = "02110"
        Vs(68) = "02111"
        Vs(69) = "02112"
        Vs(70) = "02120"
        Vs(71) = "02121"
        Vs(72) = "02122"
        Vs(73) = "02200"
        Vs(74) = "02201"
        Vs(75) = "02202"
        Vs(76) = "02210"
        Vs(77) = "02211"
        Vs(78) = "02212"
        Vs(79) = "02220"
        Vs(80) = "02221"
        Vs(81) = "02222"
        Vs(82) = "10000"
        Vs(83) = "10001"
        Vs(84) = "10002"
        Vs(85) = "10010"
        Vs(86) = "10011"
        Vs(87) = "10012"
        Vs(88) = "10020"
        Vs(89) = "10021"
        Vs(90) = "10022"
        Vs(91) = "10100"
        Vs(92) = "10101"
        Vs(93) = "10102"
        Vs(94) = "10110"
        Vs(95) = "10111"
        Vs(96) = "10112"
        Vs(97) = "10120"
        Vs(98) = "10121"
        Vs(99) = "10122"
        Vs(100) = "10200"
        Vs(101) = "10201"
        Vs(102) = "10202"
        Vs(103) = "10210"
        Vs(104) = "10211"
        Vs(105) = "10212"
        Vs(106) = "10220"
        Vs(107) = "10221"
        Vs(108) = "10222"
        Vs(109) = "11000"
        Vs(110) = "11001"
        Vs(111) = "11002"
        Vs(112) = "11010"
        Vs(113) = "11011"
        Vs(114) = "11012"
        Vs(115) = "11020"
        Vs(116) = "11021"
        Vs(117) = "11022"
        Vs(118) = "11100"
        Vs(119) = "11101"
        Vs(120) = "11102"
        Vs(121) = "11110"
        Vs(122) = "11111"
        Vs(123) = "11112"
        Vs(124) = "11120"
        Vs(125) = "11121"
        Vs(126) = "11122"
        Vs(127) = "11200"
        Vs(128) = "11201"
        Vs(129) = "11202"
        Vs(130) = "11210"
        Vs(131) = "11211"
        Vs(132) = "11212"
        Vs(133) = "11220"
        Vs(134) = "11221"
        Vs(135) = "11222"
        Vs(136) = "12000"
        Vs(137) = "12001"
        Vs(138) = "12002"
        Vs(139) = "12010"
        Vs(140) = "12011"
        Vs(141) = "12012"
        Vs(142) = "12020"
        Vs(143) = "12021"
        Vs(144) = "12022"
        Vs(145) = "12100"
        Vs(146) = "12101"
        Vs(147) = "12102"
        Vs(148) = "12110"
        Vs(149) = "12111"
        Vs(150) = "12112"
        Vs(151) = "12120"
        Vs(152) = "12121"
        Vs(153) = "12122"
        Vs(154) = "12200"
        Vs(155) = "12201"
        Vs(156) = "12202"
        Vs(157) = "12210"
        Vs(158) = "12211"
        Vs(159) = "12212"
        Vs(160) = "12220"
        Vs(161) = "12221"
        Vs(162) = "12222"
        Vs(163) = "20000"
        Vs(164) = "20001"
        Vs(165) = "20002"
        Vs(166) = "20010"
        Vs(167) = "20011"
        Vs(168) = "20012"
        Vs(169) = "20020"
        Vs(170) = "20021"
        Vs(171) = "20022"
        Vs(172) = "20100"
        Vs(173) = "20101"
        Vs(174) = "20102"
        Vs(175) = "20110"
        Vs(176) = "20111"
        Vs(177) = "20112"
        Vs(178) = "20120"
        Vs(179) = "20121"
        Vs(180) = "20122"
        Vs(181) = "20200"
        Vs(182) = "20201"
        Vs(183) = "20202"
        Vs(184) = "20210"
        Vs(185) = "20211"
        Vs(186) = "20212"
        Vs(187) = "20220"
        Vs(188) = "20221"
        Vs(189) = "20222"
        Vs(190) = "21000"
        Vs(191) = "21001"
        Vs(192) = "21002"
        Vs(193) = "21010"
        Vs(194) = "21011"
        Vs(195) = "21012"
        Vs(196) = "21020"
        Vs(197) = "21021"
        Vs(198) = "21022"
        Vs(199) = "21100"
        Vs(200) = "21101"
        Vs(201) = "21102"
        Vs(202) = "21110"
        Vs(203) = "21111"
        Vs(204) = "21112"
        Vs(205) = "21120"
        Vs(206) = "21121"
        Vs(207) = "21122"
        Vs(208) = "21200"
        Vs(209) = "21201"
        Vs(210) = "21202"
        Vs(211) = "21210"
        Vs(212) = "21211"
        Vs(213) = "21212"
        Vs(214) = "21220"
        Vs(215) = "21221"
        Vs(216) = "21222"
        Vs(217) = "22000"
        Vs(218) = "22001"
        Vs(219) = "22002"
        Vs(220) = "22010"
        Vs(221) = "22011"
        Vs(222) = "22012"
        Vs(223) = "22020"
        Vs(224) = "22021"
        Vs(225) = "22022"
        Vs(226) = "22100"
        Vs(227) = "22101"
        Vs(228) = "22102"
        Vs(229) = "22110"
        Vs(230) = "22111"
        Vs(231) = "22112"
        Vs(232) = "22120"
        Vs(233) = "22121"
        Vs(234) = "22122"
        Vs(235) = "22200"
        Vs(236) = "22201"
        Vs(237) = "22202"
        Vs(238) = "22210"
        Vs(239) = "22211"
        Vs(240) = "22212"
        Vs(241) = "22220"
        Vs(242) = "22221"
        Vs(243) = "22222"

        ListBox1.Items.Clear()

        OpenFileDialog1.InitialDirectory = OrtEigeneDateien
        OpenFileDialog1.Filter = "Mivovel(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"
        OpenFileDialog1.RestoreDirectory = True

        Try

            Cursor.Current = Cursors.WaitCursor

            'Datei öffnen
            If Autoload = False Then

                If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                    If OpenFileDialog1.FileName = "" Then
                        Exit Sub
                    End If

                Else

                    Exit Sub

                End If

            End If

            ' With Autoload the dialog is skipped and the name comes from Autoloadsystem instead.
            If Autoload = True Then

                OpenFileDialog1.FileName = Autoloadsystem

            End If

            ' This check also covers the Autoload path, where an empty Autoloadsystem ends the
            ' load before any file is opened.
            If OpenFileDialog1.FileName = "" Then
                Exit Sub
            End If

            Me.TextBox1.Text = OpenFileDialog1.FileName

            'Dateiname übernehmen
            filename = OpenFileDialog1.FileName

            'ToJ-Datei laden und öffnen
            stream = New System.IO.FileStream(filename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            reader = New System.IO.BinaryReader(stream)

            'Anzahl Tippreihen lesen
            AnzahlReihen = reader.ReadInt32

            'Iserver übernehmen ( nach laden kopieren )
            AnzahlReihen2 = AnzahlReihen

            'Systemzahl einlesen
            SystemZahl = reader.ReadByte

            'Tipps einlesen
            Dim DimensionEinstellung3 As Integer = 1600000
            ' ReDim discards whatever an earlier load left in both arrays. Rows are filled from
            ' index 1, and a row count above 1600000 raises an index error, which the Catch below
            ' reports.
            ReDim Tippreihen(DimensionEinstellung3, 15)
            ReDim Tippreihen2(DimensionEinstellung3, 15)
            ' When the stored row count is zero or negative, this loop does not run and no rows
            ' are loaded.
            For i = 1 To AnzahlReihen

                'Variante 5-stellig
                j = reader.ReadByte
                k = reader.ReadByte
                t = reader.ReadByte

                ' Each row is stored as three bytes, one per block of five tips, and each byte is
                ' looked up in Vs. For example, bytes 14, 1 and 243 give "00111", "00000" and
                ' "22222", which fill columns 1 to 5, 6 to 10 and 11 to 15.
                text = Vs(j)
                zeile = Vs(k)
                Dim aaa As String = Vs(t)

                'Variante 5-stellig
                Tippreihen(i, 1) = CByte(CInt(Vs(j).Substring(0, 1)))
                Tippreihen(i, 2) = CByte(CInt(Vs(j).Substring(1, 1)))
                Tippreihen(i, 3) = CByte(CInt(Vs(j).Substring(2, 1)))
                Tippreihen(i, 4) = CByte(CInt(Vs(j).Substring(3, 1)))
                Tippreihen(i, 5) = CByte(CInt(Vs(j).Substring(4, 1)))

                Tippreihen(i, 6) = CByte(CInt(Vs(k).Substring(0, 1)))
                Tippreihen(i, 7) = CByte(CInt(Vs(k).Substring(1, 1)))
                Tippreihen(i, 8) = CByte(CInt(Vs(k).Substring(2, 1)))
                Tippreihen(i, 9) = CByte(CInt(Vs(k).Substring(3, 1)))
                Tippreihen(i, 10) = CByte(CInt(Vs(k).Substring(4, 1)))

                Tippreihen(i, 11) = CByte(CInt(Vs(t).Substring(0, 1)))
                Tippreihen(i, 12) = CByte(CInt(Vs(t).Substring(1, 1)))
                Tippreihen(i, 13) = CByte(CInt(Vs(t).Substring(2, 1)))
                Tippreihen(i, 14) = CByte(CInt(Vs(t).Substring(3, 1)))
                Tippreihen(i, 15) = CByte(CInt(Vs(t).Substring(4, 1)))

                'Duplikat zum iServer speichern

                Tippreihen2(i, 1) = CByte(CInt(Vs(j).Substring(0, 1)))
                Tippreihen2(i, 2) = CByte(CInt(Vs(j).Substring(1, 1)))
                Tippreihen2(i, 3) = CByte(CInt(Vs(j).Substring(2, 1)))
                Tippreihen2(i, 4) = CByte(CInt(Vs(j).Substring(3, 1)))
                Tippreihen2(i, 5) = CByte(CInt(Vs(j).Substring(4, 1)))

                Tippreihen2(i, 6) = CByte(CInt(Vs(k).Substring(0, 1)))
                Tippreihen2(i, 7) = CByte(CInt(Vs(k).Substring(1, 1)))
                Tippreihen2(i, 8) = CByte(CInt(Vs(k).Substring(2, 1)))
                Tippreihen2(i, 9) = CByte(CInt(Vs(k).Substring(3, 1)))
                Tippreihen2(i, 10) = CByte(CInt(Vs(k).Substring(4, 1)))

                Tippreihen2(i, 11) = CByte(CInt(Vs(t).Substring(0, 1)))
                Tippreihen2(i, 12) = CByte(CInt(Vs(t).Substring(1, 1)))
                Tippreihen2(i, 13) = CByte(CInt(Vs(t).Substring(2, 1)))
                Tippreihen2(i, 14) = CByte(CInt(Vs(t).Substring(3, 1)))
                Tippreihen2(i, 15) = CByte(CInt(Vs(t).Substring(4, 1)))

            Next i

            'Weitere Einstellungen überlesen
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()
            reader.ReadByte()


            'Beschreibung einlesen
            Tippsystem_Text = reader.ReadString

            'Beschreibung anzeigen
            Me.TextBox2.Text = Tippsystem_Text

            'Datei und Stream schliessen
            stream.Close()

            'Tippreihen anzeigen

            For i = 1 To AnzahlReihen

                ' Boxgrenze caps how many rows are listed. AnzahlReihen and TextBox3 still report
                ' the full count.
                If Boxgrenze < i Then
                    Exit For
                End If

                Dim tiptext As String

                tiptext = ""

                ' SystemZahl comes from the file and sets how many of the 15 columns are shown. A
                ' value above 15 is outside the second dimension of the array.
                For j = 1 To SystemZahl

                    tiptext = tiptext & Tippreihen(i, j).ToString & " "

                Next j

                ListBox1.Items.Add("Nr.: " & i.ToString & " - " & tiptext)

            Next i

            Me.TextBox3.Text = "Anzahl Reihen : " & AnzahlReihen.ToString

            ' This is set only after the whole file has been read and shown, because any exception
            ' jumps past it.
            speichernvon = "laden"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fehler beim laden", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Cursor.Current = Cursors.Default

    End Sub

End Class
