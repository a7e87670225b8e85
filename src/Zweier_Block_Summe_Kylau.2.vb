' Two groups of clickable fields let the user mark numbers: clicking a control flips a flag in an
' array at the index held in that control's Tag and recolors the control, red when the flag is set
' and light green when it is cleared. Controls TB109–TB171 use the TB array, while TB2_109–TB2_171
' use the separate TB2_ array, so the same number can be marked in one group independently of the
' other.
Partial Public Class Zweier_Block_Summe_Kylau
    Inherits Form

    ''' <summary>
    ''' Runs on Click for fields TB109 to TB171. Each click flips that field's
    ''' number between selected and cleared.
    ''' </summary>
    Private Sub TB_Click(sender As Object, e As EventArgs) Handles TB171.Click, TB170.Click, TB169.Click, TB168.Click, TB167.Click, TB166.Click, TB165.Click, TB164.Click, TB163.Click, TB162.Click, TB161.Click, TB160.Click, TB159.Click, TB158.Click, TB157.Click, TB156.Click, TB155.Click, TB154.Click, TB153.Click, TB152.Click, TB151.Click, TB150.Click, TB149.Click, TB148.Click, TB147.Click, TB146.Click, TB145.Click, TB144.Click, TB143.Click, TB142.Click, TB141.Click, TB140.Click, TB139.Click, TB138.Click, TB137.Click, TB136.Click, TB135.Click, TB134.Click, TB133.Click, TB132.Click, TB131.Click, TB130.Click, TB129.Click, TB128.Click, TB127.Click, TB126.Click, TB125.Click, TB124.Click, TB123.Click, TB122.Click, TB121.Click, TB120.Click, TB119.Click, TB118.Click, TB117.Click, TB116.Click, TB115.Click, TB114.Click, TB113.Click, TB112.Click, TB111.Click, TB110.Click, TB109.Click

        ' Tag is converted through late binding, so it must hold a number usable as an index, e.g.
        ' a control with Tag 125 toggles TB(125).
        Dim x As Integer = sender.tag

        ' A False flag becomes True and red; a True flag becomes False and light green; the color
        ' changes together with the flag so it matches the stored state after each click.
        If TB(x) = False Then
            sender.BackColor = Color.Red
            TB(x) = True
        ElseIf TB(x) = True Then
            sender.BackColor = Color.LightGreen
            TB(x) = False
        End If

    End Sub

    Private Sub TB2_Click(sender As Object, e As EventArgs) Handles TB2_109.Click, TB2_110.Click, TB2_111.Click, TB2_112.Click, TB2_113.Click, TB2_114.Click, TB2_115.Click, TB2_116.Click, TB2_117.Click, TB2_118.Click, TB2_119.Click, TB2_120.Click, TB2_121.Click, TB2_122.Click, TB2_123.Click, TB2_124.Click, TB2_125.Click, TB2_126.Click, TB2_127.Click, TB2_128.Click, TB2_129.Click, TB2_130.Click, TB2_131.Click, TB2_132.Click, TB2_133.Click, TB2_134.Click, TB2_135.Click, TB2_136.Click, TB2_137.Click, TB2_138.Click, TB2_139.Click, TB2_140.Click, TB2_141.Click, TB2_142.Click, TB2_143.Click, TB2_144.Click, TB2_145.Click, TB2_146.Click, TB2_147.Click, TB2_148.Click, TB2_149.Click, TB2_150.Click, TB2_151.Click, TB2_152.Click, TB2_153.Click, TB2_154.Click, TB2_155.Click, TB2_156.Click, TB2_157.Click, TB2_158.Click, TB2_159.Click, TB2_160.Click, TB2_161.Click, TB2_162.Click, TB2_163.Click, TB2_164.Click, TB2_165.Click, TB2_166.Click, TB2_167.Click, TB2_168.Click, TB2_169.Click, TB2_170.Click, TB2_171.Click
        ' Same Tag-to-index rule as above, but the index goes into TB2_, so a Tag of 125 here
        ' never touches TB(125).
        Dim x As Integer = sender.tag

        If TB2_(x) = False Then
            sender.BackColor = Color.Red
            TB2_(x) = True
        ElseIf TB2_(x) = True Then
            sender.BackColor = Color.LightGreen
            TB2_(x) = False
        End If
    End Sub
End Class
