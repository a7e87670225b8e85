Partial Class Tippumbau
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton118 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton119 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton120 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton121 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton122 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton123 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton124 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton125 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton126 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton127 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton128 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton129 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton130 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton131 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton132 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton133 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton134 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton135 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents aktualisiere As System.Windows.Forms.Button
End Class
