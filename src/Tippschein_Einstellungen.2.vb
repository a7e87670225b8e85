' Loads a per-selection settings file into the form whenever the combo box selection changes, and
' spreads its values over numeric controls and two position tables. The handler fills the shared
' buffer wert from disk, then copies a subset of it into the NumericUpDown controls, then regroups
' slices of it into Horizontalpixel and Vertikalpixel. All three arrays are form fields, so their
' contents stay on the form after the handler returns. The steps only work in this order, because
' the controls and the tables are both filled from wert after it has been read.
Partial Public Class Tippschein_Einstellungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Arrays in VB are declared by upper bound, so wert has slots 0..119, Vertikalpixel has 0..28
    ''' and Horizontalpixel has 0..77. The handler below never assigns index 0 of either pixel
    ''' table.
    ''' </summary>
    Dim wert(119), Vertikalpixel(28), Horizontalpixel(77) As Integer

    ''' <summary>
    ''' The control numbers do not always match the wert slot they show. NumericUpDown37..41 show
    ''' wert(40..44) and NumericUpDown42..44 show wert(37..39), so check the assignment list before
    ''' relying on a control's number.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown30 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown31 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown32 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown33 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown34 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown35 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown36 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown50 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown51 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown52 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown53 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown54 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown55 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown56 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown57 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown58 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown59 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown60 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown61 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown62 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown66 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown67 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown88 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown89 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown90 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown91 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown99 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown100 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown87 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown101 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown41 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown40 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown39 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown38 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown37 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown44 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown43 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown42 As System.Windows.Forms.NumericUpDown

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The file name is built from the zero-based selected index, so the first entry opens
        ' Toto0.dat. File number 1 is fixed, so the open fails if that number is already in use.
        ' An open failure escapes before the Try, and nothing needs closing then.
        FileOpen(1, OrtEigeneDateien & "AnwenderDaten\Toto" & ComboBox1.SelectedIndex.ToString & ".dat", OpenMode.Binary, OpenAccess.Read)
        Try
            ' Runtime file positions are 1-based, so position 1 is the first byte of the file.
            Seek(1, 1)
            ' All 120 slots are read in order, one object per slot, so the file must hold at least
            ' that many records in the same layout. If a read throws, Finally still closes the
            ' file and the controls below keep their old values.
            For x As Integer = 0 To 119
                FileGetObject(1, wert(x))
            Next
        Finally
            FileClose(1)
        End Try

        ' Setting Value outside a control's Minimum..Maximum throws ArgumentOutOfRangeException. A
        ' stored value outside that range stops the handler here and leaves every later control
        ' and both tables unchanged.
        NumericUpDown1.Value = wert(1)
        NumericUpDown2.Value = wert(2)
        NumericUpDown3.Value = wert(3)
        NumericUpDown4.Value = wert(4)
        NumericUpDown5.Value = wert(5)
        NumericUpDown6.Value = wert(6)
        NumericUpDown7.Value = wert(7)
        NumericUpDown8.Value = wert(8)
        NumericUpDown9.Value = wert(9)
        NumericUpDown10.Value = wert(10)
        NumericUpDown11.Value = wert(11)
        NumericUpDown12.Value = wert(12)
        NumericUpDown13.Value = wert(13)
        NumericUpDown14.Value = wert(14)
        NumericUpDown15.Value = wert(15)
        NumericUpDown16.Value = wert(16)
        NumericUpDown17.Value = wert(17)
        NumericUpDown18.Value = wert(18)
        NumericUpDown19.Value = wert(19)
        NumericUpDown20.Value = wert(20)
        NumericUpDown21.Value = wert(21)
        NumericUpDown22.Value = wert(22)
        NumericUpDown23.Value = wert(23)
        NumericUpDown24.Value = wert(24)
        NumericUpDown25.Value = wert(25)
        NumericUpDown26.Value = wert(26)
        NumericUpDown27.Value = wert(27)
        NumericUpDown28.Value = wert(28)
        NumericUpDown29.Value = wert(29)
        NumericUpDown30.Value = wert(30)
        NumericUpDown31.Value = wert(31)
        NumericUpDown32.Value = wert(32)
        NumericUpDown33.Value = wert(33)
        NumericUpDown34.Value = wert(34)
        NumericUpDown35.Value = wert(35)
        NumericUpDown36.Value = wert(36)
        ' This block and the next fill controls 42..44 first and 37..41 after, so wert(37..44)
        ' appear in the order 42, 43, 44, 37, 38, 39, 40, 41.
        NumericUpDown42.Value = wert(37)
        NumericUpDown43.Value = wert(38)
        NumericUpDown44.Value = wert(39)
        NumericUpDown37.Value = wert(40)
        NumericUpDown38.Value = wert(41)
        NumericUpDown39.Value = wert(42)
        NumericUpDown40.Value = wert(43)
        NumericUpDown41.Value = wert(44)
        ' The controls show only some slots, such as 50..62, 66..67 and 87..91. wert(45..49),
        ' 63..65, 68..86, 92..98 and 102 reach only the pixel tables.
        NumericUpDown50.Value = wert(50)
        NumericUpDown51.Value = wert(51)
        NumericUpDown52.Value = wert(52)
        NumericUpDown53.Value = wert(53)
        NumericUpDown54.Value = wert(54)
        NumericUpDown55.Value = wert(55)
        NumericUpDown56.Value = wert(56)
        NumericUpDown57.Value = wert(57)
        NumericUpDown58.Value = wert(58)
        NumericUpDown59.Value = wert(59)
        NumericUpDown60.Value = wert(60)
        NumericUpDown61.Value = wert(61)
        NumericUpDown62.Value = wert(62)
        NumericUpDown66.Value = wert(66)
        NumericUpDown67.Value = wert(67)
        NumericUpDown87.Value = wert(87)
        NumericUpDown88.Value = wert(88)
        NumericUpDown89.Value = wert(89)
        NumericUpDown90.Value = wert(90)
        NumericUpDown91.Value = wert(91)
        NumericUpDown99.Value = wert(99)
        NumericUpDown100.Value = wert(100)
        NumericUpDown101.Value = wert(101)
        ' Horizontalpixel(1..49) is a direct copy, so Horizontalpixel(45) = wert(45).
        For x As Integer = 1 To 49
            Horizontalpixel(x) = wert(x)
        Next
        ' The offset 18 skips slots 50..67. Horizontalpixel(50) = wert(68) and Horizontalpixel(65)
        ' = wert(83).
        For x As Integer = 50 To 65
            Horizontalpixel(x) = wert(x + 18)
        Next
        ' The offset 21 skips slots 84..86. Horizontalpixel(66) = wert(87) and Horizontalpixel(77)
        ' = wert(98).
        For x As Integer = 66 To 77
            Horizontalpixel(x) = wert(x + 21)
        Next
        ' Vertikalpixel(1..16) takes wert(50..65). For example, Vertikalpixel(1) = wert(50) and
        ' Vertikalpixel(16) = wert(65), which do not overlap the horizontal slots.
        For x As Integer = 1 To 16
            Vertikalpixel(x) = wert(x + 49)
        Next
        ' Slots 84..86 continue the vertical table at 17..19, which is why the horizontal loop
        ' above skips them.
        Vertikalpixel(17) = wert(84)
        Vertikalpixel(18) = wert(85)
        Vertikalpixel(19) = wert(86)
        ' wert(99..102) fill Vertikalpixel(20..23). wert(99..101) are the same slots shown in
        ' NumericUpDown99..101.
        Vertikalpixel(20) = wert(99)
        Vertikalpixel(21) = wert(100)
        Vertikalpixel(22) = wert(101)
        Vertikalpixel(23) = wert(102)
        ' wert(37..41) also sit in Horizontalpixel(37..41), so the same five values appear in both
        ' tables and in controls 42..44 and 37..38.
        Vertikalpixel(24) = wert(37)
        Vertikalpixel(25) = wert(38)
        Vertikalpixel(26) = wert(39)
        Vertikalpixel(27) = wert(40)
        Vertikalpixel(28) = wert(41)

    End Sub

End Class
