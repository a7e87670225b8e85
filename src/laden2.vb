Imports System.IO
Imports System.Windows.Forms

Public Class laden2
    ''' <summary>
    ''' Vs(k) holds k - 1 written as five base-3 digits, so only byte values 1 to 243 have an entry.
    ''' For example, byte 14 gives Vs(14) = "00111", which is the outcomes 0, 0, 1, 1, 1 for five
    ''' matches.
    ''' </summary>
    Public Shared Sub laden2a()
        Vs(1) = "00000"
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



        Dim fd As New OpenFileDialog

        fd.InitialDirectory = GetPath() & "\Systeme"
        fd.Filter = "Mivovel(*.ToJ)|*.ToJ|Alle Dateien (*.*)|*.*"

        Dim I As Int32, a1 As Integer, a2 As Integer, a3 As Integer, c1 As String, c2 As String, c3 As String
        Try
            If fd.ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor

                ' The file name is checked even after OK. On an empty name the method returns
                ' before the row tables are touched.
                If fd.FileName = "" Then Exit Sub
                ' The file is read in this order: an Int32 row count, one byte for the system
                ' number, three bytes per row, nine bytes that are skipped, and then the
                ' description text.
                Dim fs As New FileStream(fd.FileName, FileMode.Open, FileAccess.Read)
                Dim br As New BinaryReader(fs)
                AnzahlReihen = br.ReadInt32()
                AnzahlReihen2 = AnzahlReihen
                SystemZahl = br.ReadByte()

                ' ReDim without Preserve discards any previously loaded system. Row 0 and column 0
                ' are never filled, because rows and matches are counted from 1.
                ReDim Tippreihen(1600000, 15)
                ReDim Tippreihen2(1600000, 15)

                ' Each row is three bytes of five matches each, giving fifteen matches. The row
                ' count from the header must not exceed 1600000, the upper bound of both tables; a
                ' larger count raises an exception that the Catch block reports.
                For I = 1 To AnzahlReihen
                    a1 = br.ReadByte()
                    a2 = br.ReadByte()
                    a3 = br.ReadByte()
                    c1 = Vs(a1)
                    c2 = Vs(a2)
                    c3 = Vs(a3)
                    ' Digit n of the string becomes match n of the group. Bytes a1, a2 and a3 fill
                    ' matches 1-5, 6-10 and 11-15 in that order.
                    Tippreihen(I, 1) = CInt(Vs(a1).Substring(0, 1))
                    Tippreihen(I, 2) = CInt(Vs(a1).Substring(1, 1))
                    Tippreihen(I, 3) = CInt(Vs(a1).Substring(2, 1))
                    Tippreihen(I, 4) = CInt(Vs(a1).Substring(3, 1))
                    Tippreihen(I, 5) = CInt(Vs(a1).Substring(4, 1))
                    Tippreihen(I, 6) = CInt(Vs(a2).Substring(0, 1))
                    Tippreihen(I, 7) = CInt(Vs(a2).Substring(1, 1))
                    Tippreihen(I, 8) = CInt(Vs(a2).Substring(2, 1))
                    Tippreihen(I, 9) = CInt(Vs(a2).Substring(3, 1))
                    Tippreihen(I, 10) = CInt(Vs(a2).Substring(4, 1))
                    Tippreihen(I, 11) = CInt(Vs(a3).Substring(0, 1))
                    Tippreihen(I, 12) = CInt(Vs(a3).Substring(1, 1))
                    Tippreihen(I, 13) = CInt(Vs(a3).Substring(2, 1))
                    Tippreihen(I, 14) = CInt(Vs(a3).Substring(3, 1))
                    Tippreihen(I, 15) = CInt(Vs(a3).Substring(4, 1))

                    ' Tippreihen2 receives exactly the same values as Tippreihen, just as
                    ' AnzahlReihen2 starts equal to AnzahlReihen.
                    Tippreihen2(I, 1) = CInt(Vs(a1).Substring(0, 1))
                    Tippreihen2(I, 2) = CInt(Vs(a1).Substring(1, 1))
                    Tippreihen2(I, 3) = CInt(Vs(a1).Substring(2, 1))
                    Tippreihen2(I, 4) = CInt(Vs(a1).Substring(3, 1))
                    Tippreihen2(I, 5) = CInt(Vs(a1).Substring(4, 1))
                    Tippreihen2(I, 6) = CInt(Vs(a2).Substring(0, 1))
                    Tippreihen2(I, 7) = CInt(Vs(a2).Substring(1, 1))
                    Tippreihen2(I, 8) = CInt(Vs(a2).Substring(2, 1))
                    Tippreihen2(I, 9) = CInt(Vs(a2).Substring(3, 1))
                    Tippreihen2(I, 10) = CInt(Vs(a2).Substring(4, 1))
                    Tippreihen2(I, 11) = CInt(Vs(a3).Substring(0, 1))
                    Tippreihen2(I, 12) = CInt(Vs(a3).Substring(1, 1))
                    Tippreihen2(I, 13) = CInt(Vs(a3).Substring(2, 1))
                    Tippreihen2(I, 14) = CInt(Vs(a3).Substring(3, 1))
                    Tippreihen2(I, 15) = CInt(Vs(a3).Substring(4, 1))

                Next


                ' These nine bytes are read and discarded so that the reader is positioned on the
                ' description string. Their count must match the writer's layout, or ReadString
                ' reads the wrong length prefix.
                br.ReadByte()
                br.ReadByte()
                br.ReadByte()
                br.ReadByte()
                br.ReadByte()
                br.ReadByte()
                br.ReadByte()
                br.ReadByte()
                br.ReadByte()

                ' BinaryReader.ReadString expects a 7-bit encoded length prefix followed by the
                ' text (UTF-8 by default).
                Tippsystem_Text = br.ReadString()
                fs.Close()
            End If

            ' This is set whenever no exception occurs, including when the dialog is cancelled.
            speichernvon = "laden"
        Catch ex As Exception
            ' Any failure while opening or reading the file, such as a file shorter than its
            ' header promises, ends up here as a message box.
            System.Windows.Forms.MessageBox.Show(ex.Message, "Fehler beim laden", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
        ' This runs after both the normal path and the Catch block, so the wait cursor is always
        ' reset. The only exception is the early Exit Sub.
        Cursor.Current = Cursors.Default
    End Sub
End Class
