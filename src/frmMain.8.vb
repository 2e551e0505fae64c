' Declares, as Friend WithEvents fields of the main form, the controls for one part of its
' settings: combo boxes with their labels, group boxes, a checkbox, a numeric up-down, and read
' and write buttons paired by a shared number, btnRead133 with btnWrite133 through btnRead136 with
' btnWrite136, plus btnRead247, which has no write partner. Eight groups of a panel, a button and
' a text box are declared in order, so btnEE_FAULTthree_n sits beside Panel(194 + n) and
' TextBox(193 + n); for n = 3 that gives Panel197 and TextBox196. WithEvents lets any method of
' the class bind to these controls' events through a Handles clause, and Friend lets other code in
' the same assembly reach them. Each field only holds a reference and is Nothing until a control
' is assigned to it, so any handler or helper that touches one must run after the form's controls
' are created.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents cboSS_PFMAM_BUCK6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents cboSS_PWM_AM As System.Windows.Forms.ComboBox
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents btnRead134 As System.Windows.Forms.Button
    Friend WithEvents btnWrite134 As System.Windows.Forms.Button
    Friend WithEvents cboSS_FreqSS As System.Windows.Forms.ComboBox
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents GroupBox139 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRead136 As System.Windows.Forms.Button
    Friend WithEvents btnWrite136 As System.Windows.Forms.Button
    Friend WithEvents cboSS_PWM_MOD As System.Windows.Forms.ComboBox
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents GroupBox138 As System.Windows.Forms.GroupBox
    Friend WithEvents cboSS_PFMAM_BUCK1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents cboSS_PFMAM_BUCK2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents cboSS_PFMAM_BUCK3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents btnRead135 As System.Windows.Forms.Button
    Friend WithEvents btnWrite135 As System.Windows.Forms.Button
    Friend WithEvents cboSS_PFMAM_BUCK4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents chkMaskNackMsg As System.Windows.Forms.CheckBox
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents btnRead133 As System.Windows.Forms.Button
    Friend WithEvents btnWrite133 As System.Windows.Forms.Button
    Friend WithEvents Panel194 As System.Windows.Forms.Panel
    Friend WithEvents btnEE_FAULTthree_0 As System.Windows.Forms.Button
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents Panel195 As System.Windows.Forms.Panel
    Friend WithEvents btnEE_FAULTthree_1 As System.Windows.Forms.Button
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents Panel196 As System.Windows.Forms.Panel
    Friend WithEvents btnEE_FAULTthree_2 As System.Windows.Forms.Button
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents Panel197 As System.Windows.Forms.Panel
    Friend WithEvents btnEE_FAULTthree_3 As System.Windows.Forms.Button
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents Panel198 As System.Windows.Forms.Panel
    Friend WithEvents btnEE_FAULTthree_4 As System.Windows.Forms.Button
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents Panel199 As System.Windows.Forms.Panel
    Friend WithEvents btnEE_FAULTthree_5 As System.Windows.Forms.Button
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents Panel200 As System.Windows.Forms.Panel
    Friend WithEvents btnEE_FAULTthree_6 As System.Windows.Forms.Button
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents Panel201 As System.Windows.Forms.Panel
    Friend WithEvents btnEE_FAULTthree_7 As System.Windows.Forms.Button
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents GroupBox140 As System.Windows.Forms.GroupBox
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents btnRead247 As System.Windows.Forms.Button
    Friend WithEvents numUpDnChip_ID As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox141 As System.Windows.Forms.GroupBox
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents cboMPIO_Config_Lock As System.Windows.Forms.ComboBox
    Friend WithEvents Label428 As System.Windows.Forms.Label

#End Region

End Class
