' Declares, as Friend WithEvents fields of the form, the controls for a run of panels that each
' pair a latch button with a numbered text box, and for several group boxes that combine combo
' boxes and labels with a read button and a write button. No field has an initializer, so each
' stays Nothing until code assigns a control to it. WithEvents lets methods of this class bind to
' a control's events with Handles clauses, and those bindings move to the new control whenever a
' field is reassigned. Option Strict Off applies to this file only and permits implicit narrowing
' conversions and late binding here.
Option Strict Off
Option Explicit On


Imports VB = Microsoft.VisualBasic
Imports System

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Latch controls follow one pattern: btnFAULT&lt;word&gt;_LATCH_&lt;bit&gt; for bits 0 to 7,
	''' each followed by a text box whose number rises by one per bit.
	''' </summary>
	Friend WithEvents btnFAULTfour_LATCH_7 As System.Windows.Forms.Button
	Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
	Friend WithEvents gboxFAULT5 As System.Windows.Forms.GroupBox
	Friend WithEvents Label291 As System.Windows.Forms.Label
	Friend WithEvents Label295 As System.Windows.Forms.Label
	''' <summary>
	''' Renaming or removing a WithEvents field breaks any Handles clause that names it, because
	''' Handles may only refer to WithEvents fields of the class.
	''' </summary>
	Friend WithEvents btnRead93 As System.Windows.Forms.Button
	Friend WithEvents btnWrite93 As System.Windows.Forms.Button
	Friend WithEvents Panel114 As System.Windows.Forms.Panel
	Friend WithEvents btnFAULTfive_LATCH_0 As System.Windows.Forms.Button
	Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
	Friend WithEvents Panel115 As System.Windows.Forms.Panel
	Friend WithEvents btnFAULTfive_LATCH_1 As System.Windows.Forms.Button
	Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
	Friend WithEvents Panel116 As System.Windows.Forms.Panel
	Friend WithEvents btnFAULTfive_LATCH_2 As System.Windows.Forms.Button
	Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
	Friend WithEvents Panel117 As System.Windows.Forms.Panel
	Friend WithEvents btnFAULTfive_LATCH_3 As System.Windows.Forms.Button
	Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
	Friend WithEvents Panel118 As System.Windows.Forms.Panel
	Friend WithEvents btnFAULTfive_LATCH_4 As System.Windows.Forms.Button
	Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
	Friend WithEvents Panel119 As System.Windows.Forms.Panel
	Friend WithEvents btnFAULTfive_LATCH_5 As System.Windows.Forms.Button
	Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
	Friend WithEvents Panel120 As System.Windows.Forms.Panel
	Friend WithEvents btnFAULTfive_LATCH_6 As System.Windows.Forms.Button
	Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
	Friend WithEvents Panel121 As System.Windows.Forms.Panel
	Friend WithEvents btnFAULTfive_LATCH_7 As System.Windows.Forms.Button
	Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox97 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Items and selection of these combo boxes are not set by these declarations.
	''' </summary>
	Friend WithEvents cboDchg_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label292 As System.Windows.Forms.Label
	Friend WithEvents cboSWfreq_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label293 As System.Windows.Forms.Label
	Friend WithEvents cboPhaseSyncEN_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label294 As System.Windows.Forms.Label
	Friend WithEvents btnRead45 As System.Windows.Forms.Button
	Friend WithEvents btnWrite45 As System.Windows.Forms.Button
	Friend WithEvents GroupBox98 As System.Windows.Forms.GroupBox
	Friend WithEvents cboDVS_SRdn_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label296 As System.Windows.Forms.Label
	Friend WithEvents cboDVS_SRup_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label297 As System.Windows.Forms.Label
	Friend WithEvents cboSD_SR_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label298 As System.Windows.Forms.Label
	Friend WithEvents btnRead44 As System.Windows.Forms.Button
	Friend WithEvents btnWrite44 As System.Windows.Forms.Button
	Friend WithEvents cboSS_SR_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents Label299 As System.Windows.Forms.Label
	Friend WithEvents GroupBox99 As System.Windows.Forms.GroupBox
	Friend WithEvents Label300 As System.Windows.Forms.Label
	Friend WithEvents cboDelay_PwrOff_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents btnRead43 As System.Windows.Forms.Button
	Friend WithEvents btnWrite43 As System.Windows.Forms.Button
	Friend WithEvents GroupBox100 As System.Windows.Forms.GroupBox
	Friend WithEvents Label301 As System.Windows.Forms.Label
	Friend WithEvents cboDelay_PwrOn_BUCK2 As System.Windows.Forms.ComboBox
	Friend WithEvents btnRead42 As System.Windows.Forms.Button
	Friend WithEvents btnWrite42 As System.Windows.Forms.Button
	Friend WithEvents gboxVo_BUCK2 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox102 As System.Windows.Forms.GroupBox
	''' <summary>
	''' A ComboBox reports SelectedIndex as -1 until an item is selected, so code that reads it
	''' first should allow for that value.
	''' </summary>
	Friend WithEvents cboVoModeSleep_BUCK2 As System.Windows.Forms.ComboBox
#End Region
End Class
