' Keeps an on/off flag for each of two groups of clickable controls and shows that flag as the
' control's colour. Each group has its own Boolean store: TB for the TB109–TB171 controls and TB2_
' for the TB2_109–TB2_171 controls. Both handlers read the clicked control's Tag as the index into
' their store, flip the flag there, and repaint the control red when the flag turns on or light
' green when it turns off. The two groups share no state, so toggling one never affects the other.
Partial Public Class Zweier_Block_Summe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all 63 controls from TB109 to TB171. Whichever control was clicked
    ''' arrives as sender, so there is no per-control code. Each control's Tag must hold a number
    ''' that is a valid index into TB.
    ''' </summary>
    Private Sub TB_Click(sender As Object, e As EventArgs) Handles _
                                                                TB109.Click,
                                                                TB110.Click,
                                                                TB111.Click,
                                                                TB112.Click,
                                                                TB113.Click,
                                                                TB114.Click,
                                                                TB115.Click,
                                                                TB116.Click,
                                                                TB117.Click,
                                                                TB118.Click,
                                                                TB119.Click,
                                                                TB120.Click,
                                                                TB121.Click,
                                                                TB122.Click,
                                                                TB123.Click,
                                                                TB124.Click,
                                                                TB125.Click,
                                                                TB126.Click,
                                                                TB127.Click,
                                                                TB128.Click,
                                                                TB129.Click,
                                                                TB130.Click,
                                                                TB131.Click,
                                                                TB132.Click,
                                                                TB133.Click,
                                                                TB134.Click,
                                                                TB135.Click,
                                                                TB136.Click,
                                                                TB137.Click,
                                                                TB138.Click,
                                                                TB139.Click,
                                                                TB140.Click,
                                                                TB141.Click,
                                                                TB142.Click,
                                                                TB143.Click,
                                                                TB144.Click,
                                                                TB145.Click,
                                                                TB146.Click,
                                                                TB147.Click,
                                                                TB148.Click,
                                                                TB149.Click,
                                                                TB150.Click,
                                                                TB151.Click,
                                                                TB152.Click,
                                                                TB153.Click,
                                                                TB154.Click,
                                                                TB155.Click,
                                                                TB156.Click,
                                                                TB157.Click,
                                                                TB158.Click,
                                                                TB159.Click,
                                                                TB160.Click,
                                                                TB161.Click,
                                                                TB162.Click,
                                                                TB163.Click,
                                                                TB164.Click,
                                                                TB165.Click,
                                                                TB166.Click,
                                                                TB167.Click,
                                                                TB168.Click,
                                                                TB169.Click,
                                                                TB170.Click,
                                                                TB171.Click
        ' Tag and BackColor are reached through late binding on Object, so these lines only
        ' compile with Option Strict Off. The Tag is converted to Integer here. If the Tag is
        ' empty or not numeric, the conversion throws. If the number falls outside TB's bounds,
        ' the array access on the next line throws.
        Dim index As Integer = sender.tag
        ' Off-to-on case. Say the control with Tag 115 is clicked while TB(115) is False: it turns
        ' red and TB(115) becomes True. This branch does not look at the control's current colour,
        ' so the first click makes a control red whatever colour it started with.
        If TB(index) = False Then
            sender.BackColor = Color.Red
            TB(index) = True
        Else
            ' Reaching this branch means the flag is True. The colour is changed before the flag
            ' is cleared. The flag has not changed yet, so the check on the next If still sees
            ' True and both blocks run.
            If TB(index) = True Then
                ' Light green marks the off state after a toggle. Clicking the Tag 115 control a
                ' second time turns it light green and sets TB(115) back to False.
                sender.BackColor = Color.LightGreen
            End If
            If TB(index) = True Then
                ' Clearing the flag here means the next click on this control takes the off-to-on
                ' branch again. Each click therefore alternates red and light green.
                TB(index) = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works the same way as TB_Click but serves the 63 TB2_ controls and writes to the separate
    ''' TB2_ store. The order of names in the Handles list does not matter, so TB2_109 and TB2_110
    ''' being listed last has no effect.
    ''' </summary>
    Private Sub TB2_Click(sender As Object, e As EventArgs) Handles _
            TB2_111.Click,
            TB2_112.Click,
            TB2_113.Click,
            TB2_114.Click,
            TB2_115.Click,
            TB2_116.Click,
            TB2_117.Click,
            TB2_118.Click,
            TB2_119.Click,
            TB2_120.Click,
            TB2_121.Click,
            TB2_122.Click,
            TB2_123.Click,
            TB2_124.Click,
            TB2_125.Click,
            TB2_126.Click,
            TB2_127.Click,
            TB2_128.Click,
            TB2_129.Click,
            TB2_130.Click,
            TB2_131.Click,
            TB2_132.Click,
            TB2_133.Click,
            TB2_134.Click,
            TB2_135.Click,
            TB2_136.Click,
            TB2_137.Click,
            TB2_138.Click,
            TB2_139.Click,
            TB2_140.Click,
            TB2_141.Click,
            TB2_142.Click,
            TB2_143.Click,
            TB2_144.Click,
            TB2_145.Click,
            TB2_146.Click,
            TB2_147.Click,
            TB2_148.Click,
            TB2_149.Click,
            TB2_150.Click,
            TB2_151.Click,
            TB2_152.Click,
            TB2_153.Click,
            TB2_154.Click,
            TB2_155.Click,
            TB2_156.Click,
            TB2_157.Click,
            TB2_158.Click,
            TB2_159.Click,
            TB2_160.Click,
            TB2_161.Click,
            TB2_162.Click,
            TB2_163.Click,
            TB2_164.Click,
            TB2_165.Click,
            TB2_166.Click,
            TB2_167.Click,
            TB2_168.Click,
            TB2_169.Click,
            TB2_170.Click,
            TB2_171.Click,
            TB2_109.Click,
            TB2_110.Click
        ' The Tag is late-bound and converted the same way as in TB_Click. Here it must be a valid
        ' index into TB2_, and a non-numeric or out-of-range Tag throws in the same way.
        Dim index As Integer = sender.tag
        ' Off-to-on: the control turns red and TB2_(index) becomes True. A TB2_ control and a TB
        ' control with the same Tag keep separate flags, so each can be red while the other is
        ' green.
        If TB2_(index) = False Then
            sender.BackColor = Color.Red
            TB2_(index) = True
        Else
            ' The flag is True in this branch. The control is painted light green first, and the
            ' flag is then cleared by the next If, which still reads True.
            If TB2_(index) = True Then
                sender.BackColor = Color.LightGreen
            End If
            ' Resetting TB2_(index) to False returns this control to the off state, so its next
            ' click turns it red again.
            If TB2_(index) = True Then
                TB2_(index) = False
            End If
        End If
    End Sub
End Class
