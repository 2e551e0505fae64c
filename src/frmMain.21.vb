' Maps a block of single-byte device registers to combo boxes on the main form, in both
' directions. When a combo changes, its handler packs the selections into a byte with a
' ValueSetReg* function and caches it in RegVal2D under the register's index, without touching the
' device. A write button sends that cached byte over SPMI or I2C, depending on cboInterfaceSel. A
' read button over I2C fetches the byte at once, caches it and unpacks it into the combos through
' an UpdateDisplay_* routine. Over SPMI the read is only issued and recorded in ReadRegClicked and
' ReadRegClicked_bytes, with the button left disabled. The index that getControlIndex returns for
' the clicked button serves as both the bus register address and the RegVal2D row.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Reads one of the three registers whose fields UpdateDisplay_RegGM can show; the clicked
	''' button's index picks the register, so one handler serves several buttons.
	''' </summary>
	Sub btnReadGM_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		' A selection above 0 in cboInterfaceSel picks SPMI; index 0, and also -1 when nothing is
		' selected, falls through to I2C.
		If cboInterfaceSel.SelectedIndex > 0 Then
			' On the SPMI branch nothing here re-enables the button or updates the combos;
			' ReadRegClicked and ReadRegClicked_bytes record which register, and how many bytes,
			' this pending request is for.
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			' The I2C read returns its data directly; the byte is cached in RegVal2D before
			' display, so a later write click sends what was just read unless a combo changes
			' first.
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_RegGM(temp_byte, index)
		End If
		
		' Sleep(10) runs after either branch and blocks the UI thread for that call.
		Sleep(10)
		
	End Sub
	
	
	''' <summary>
	''' Splits one register byte into two 3-bit fields, bits 3-5 and bits 0-2, and routes each to a
	''' combo chosen by index: 8197 (&amp;H2005) fills VOUTBB and VOUTBK, 8217 (&amp;H2019) fills
	''' VINBK and VOUTBST, 8218 (&amp;H201A) fills VINBST and VINBB. Any other index leaves every
	''' combo unchanged.
	''' </summary>
	Sub UpdateDisplay_RegGM(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		
		' Masking with &H38 leaves a multiple of 8, so dividing by 2^3 is exact and CByte gets a
		' whole number; for a byte of &H2D (45), 45 And &H38 = 40 and 40 / 8 = 5.
		temp_byte = CByte((data_bytes(0) And &H38) / (2 ^ 3))
		Dim I As Integer
		' For a 3-bit field exactly one pass of the 0-7 loop matches, so each combo gets one
		' assignment; setting SelectedIndex past a combo's item count throws.
		For I = 0 To 7
			If temp_byte = I Then
				If index = 8197 Then
					cboGM_VOUTBB.SelectedIndex = I
				End If
				If index = 8217 Then
					cboGM_VINBK.SelectedIndex = I
				End If
				If index = 8218 Then
					cboGM_VINBST.SelectedIndex = I
				End If
			End If
		Next 
		
		' The low field needs no shift; continuing the example, 45 And 7 = 5.
		temp_byte = CByte(data_bytes(0) And &H7)
		Dim J As Integer
		For J = 0 To 7
			If temp_byte = J Then
				If index = 8197 Then
					cboGM_VOUTBK.SelectedIndex = J
				End If
				If index = 8217 Then
					cboGM_VOUTBST.SelectedIndex = J
				End If
				If index = 8218 Then
					cboGM_VINBB.SelectedIndex = J
				End If
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Runs when the register-&amp;H2006 combo (index 8198) changes and only caches the packed byte
	''' in RegVal2D; the device sees it when the write button is clicked.
	''' </summary>
	Private Sub cboRegH2006_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		' wordTemp is shared form state; the ReDim is immediately replaced by the array that
		' ValueSetRegH2006 returns.
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8198
		
		wordTemp = ValueSetRegH2006
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' With no declared return type and Option Strict Off, the function returns an Object holding a
	''' one-element Byte array.
	''' </summary>
	Private Function ValueSetRegH2006()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'STUP_SR
		
		For I = 0 To 7
			' The loop ORs the selected index into bits 0-2 when it is 0-7; no selection (-1)
			' leaves the byte 0.
			If cboSTUP_SR.SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		ValueSetRegH2006 = value_setting
		
	End Function
	
	''' <summary>
	''' Sends the byte cached in RegVal2D for the clicked button's register, not a fresh reading of
	''' the combos, so the value reflects the last combo change or I2C read of that register.
	''' </summary>
	Sub btnWriteH2006_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		' data is a one-element Integer array because the SPMI write call takes an array; the I2C
		' write passes only data(0).
		data(0) = RegVal2D(index, 0)
		
		' The same cboInterfaceSel test as the read handlers decides the bus, so reads and writes
		' always use the same interface.
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Same read flow as btnReadGM_Click, with UpdateDisplay_Reg8198 doing the unpacking on the I2C
	''' branch.
	''' </summary>
	Sub btnReadH2006_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8198(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Shows STUP_SR from bits 0-1 only; higher bits of the read byte are ignored, so a read of 3
	''' selects index 3.
	''' </summary>
	Sub UpdateDisplay_Reg8198(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'STUP_SR
		temp_byte = CByte(data_bytes(0) And &H3)
		For I = 0 To 7
			If temp_byte = I Then
				cboSTUP_SR.SelectedIndex = I
				
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H2007 (8199) whenever either debounce combo
	''' changes.
	''' </summary>
	Private Sub cboRegH2007_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8199
		
		wordTemp = ValueSetRegH2007
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' Packs THRTL_Deb_Assert into bits 3-5 and THRTL_Deb_DeAssert into bits 0-2; with Assert at 5
	''' and DeAssert at 2 the byte is 5*8 Or 2 = 42 (&amp;H2A).
	''' </summary>
	Private Function ValueSetRegH2007()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'THRTL_Deb_Assert
		
		For I = 0 To 7
			' I * 2 ^ 3 is a left shift by three done in floating point; with Option Strict Off
			' the result is converted back to an integer when ORed into the byte.
			If cboTHRTL_Deb_Assert.SelectedIndex = I Then value_setting(0) = value_setting(0) Or (I * 2 ^ 3)
		Next 
		
		
		'THRTL_Deb_DeAssert
		
		For I = 0 To 7
			If cboTHRTL_Deb_DeAssert.SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		ValueSetRegH2007 = value_setting
		
	End Function
	
	''' <summary>
	''' Write counterpart for register &amp;H2007; as with every write handler, only the cached
	''' RegVal2D byte is sent.
	''' </summary>
	Sub btnWriteH2007_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Read counterpart of btnWriteH2007_Click; the I2C branch shows the result through
	''' UpdateDisplay_Reg8199.
	''' </summary>
	Sub btnReadH2007_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8199(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Reverses ValueSetRegH2007: the byte 42 gives (42 And &amp;H38)/8 = 5 for Assert and 42 And 7
	''' = 2 for DeAssert.
	''' </summary>
	Sub UpdateDisplay_Reg8199(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'THRTL_Deb_Assert
		temp_byte = CByte((data_bytes(0) And &H38) / (2 ^ 3))
		For I = 0 To 7
			If temp_byte = I Then
				cboTHRTL_Deb_Assert.SelectedIndex = I
				
			End If
		Next 
		
		
		'THRTL_Deb_DeAssert
		temp_byte = CByte(data_bytes(0) And &H7)
		For I = 0 To 7
			If temp_byte = I Then
				cboTHRTL_Deb_DeAssert.SelectedIndex = I
				
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Shared by three combos; the register is chosen by a substring of the sender's Name: ISH_OC
	''' gives 8200 (&amp;H2008), ISH_STOP 8201 and ISL_OC 8204 (&amp;H200C). The tests run in that
	''' order, so the first matching substring wins; if none matches, index keeps 0 and row 0 of
	''' RegVal2D receives the value.
	''' </summary>
	Private Sub cboOCP_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim tempctrl As ComboBox
		ReDim wordTemp(0)
		tempctrl = CType(sender, ComboBox)
		
		If tempctrl.Name.Contains("ISH_OC") Then
			index = 8200
			
		ElseIf tempctrl.Name.Contains("ISH_STOP") Then 
			index = 8201
			
		ElseIf tempctrl.Name.Contains("ISL_OC") Then 
			index = 8204
			
		Else
			
		End If
		
		
		' Only the sender's own selection is packed, since each of these registers holds a single
		' field.
		wordTemp = ValueSetRegOCP(tempctrl)
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	''' <summary>
	''' Finds the combo through getControlFromName using myctrl's name, then ORs its selection into
	''' bits 0-1; indexes outside 0-3 contribute nothing.
	''' </summary>
	Private Function ValueSetRegOCP(ByVal myctrl As Control)
		Dim name As String
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'OCP
		
		name = myctrl.Name
		For I = 0 To 3
			If CType(getControlFromName(Me, myctrl.Name), ComboBox).SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		
		ValueSetRegOCP = value_setting
		
	End Function
	
	''' <summary>
	''' The clicked button's index decides which of the three cached register bytes is sent.
	''' </summary>
	Sub btnWriteOCP_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' One read handler serves all three of these registers; UpdateDisplay_RegOCP picks the combo
	''' from the index.
	''' </summary>
	Sub btnReadOCP_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_RegOCP(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Takes bits 0-1 and assigns them to the combo for the register index; indexes other than
	''' 8200, 8201 and 8204 change nothing.
	''' </summary>
	Sub UpdateDisplay_RegOCP(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'OCP
		temp_byte = CByte(data_bytes(0) And &H3)
		For I = 0 To 3
			If temp_byte = I Then
				If index = 8200 Then
					cboISH_OC.SelectedIndex = I
				End If
				If index = 8201 Then
					cboISH_STOP.SelectedIndex = I
				End If
				If index = 8204 Then
					cboISL_OC.SelectedIndex = I
				End If
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H200A (8202) when any of its three combos changes.
	''' </summary>
	Private Sub cboRegH200A_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8202
		
		wordTemp = ValueSetRegH200A
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' Packs three 2-bit fields: OCP_hitrate into bits 4-5, ISH_blanking into bits 2-3 and
	''' ISL_blanking into bits 0-1. Selections 2, 1 and 3 give 32 Or 4 Or 3 = 39 (&amp;H27); bits
	''' 6-7 stay 0.
	''' </summary>
	Private Function ValueSetRegH200A()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'OCP_hitrate
		
		For I = 0 To 3
			If cboOCP_hitrate.SelectedIndex = I Then value_setting(0) = value_setting(0) Or (I * 2 ^ 4)
		Next 
		
		
		'ISH_blanking
		
		For I = 0 To 3
			If cboISH_blanking.SelectedIndex = I Then value_setting(0) = value_setting(0) Or (I * 2 ^ 2)
		Next 
		
		
		'ISL_blanking
		
		For I = 0 To 3
			If cboISL_blanking.SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		ValueSetRegH200A = value_setting
		
	End Function
	
	Sub btnWriteH200A_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' On the SPMI branch only the request is sent; the three blanking and hit-rate combos change
	''' only on the I2C branch.
	''' </summary>
	Sub btnReadH200A_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8202(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Unpacks 39 as (39 And &amp;H30)/16 = 2, (39 And &amp;HC)/4 = 1 and 39 And 3 = 3, restoring
	''' the selections that produced it.
	''' </summary>
	Sub UpdateDisplay_Reg8202(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'OCP_hitrate
		temp_byte = CByte((data_bytes(0) And &H30) / (2 ^ 4))
		For I = 0 To 3
			If temp_byte = I Then
				cboOCP_hitrate.SelectedIndex = I
				
			End If
		Next 
		
		
		'ISH_blanking
		temp_byte = CByte((data_bytes(0) And &HC) / (2 ^ 2))
		For I = 0 To 3
			If temp_byte = I Then
				cboISH_blanking.SelectedIndex = I
				
			End If
		Next 
		
		
		'ISL_blanking
		temp_byte = CByte(data_bytes(0) And &H3)
		For I = 0 To 3
			If temp_byte = I Then
				cboISL_blanking.SelectedIndex = I
				
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H200B (8203).
	''' </summary>
	Private Sub cboRegH200B_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8203
		
		wordTemp = ValueSetRegH200B
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' DVC_SRdn goes to bits 3-5 and DVC_SRup to bits 0-2, the same layout as register &amp;H2007,
	''' so selections 5 and 2 again give 42.
	''' </summary>
	Private Function ValueSetRegH200B()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'DVC_SRdn
		
		For I = 0 To 7
			If cboDVC_SRdn.SelectedIndex = I Then value_setting(0) = value_setting(0) Or (I * 2 ^ 3)
		Next 
		
		
		'DVC_SRup
		
		For I = 0 To 7
			If cboDVC_SRup.SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		ValueSetRegH200B = value_setting
		
	End Function
	
	Sub btnWriteH200B_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	Sub btnReadH200B_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8203(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Decodes with the same masks as UpdateDisplay_Reg8199: &amp;H38 shifted down by 3, then
	''' &amp;H7.
	''' </summary>
	Sub UpdateDisplay_Reg8203(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'DVC_SRdn
		temp_byte = CByte((data_bytes(0) And &H38) / (2 ^ 3))
		For I = 0 To 7
			If temp_byte = I Then
				cboDVC_SRdn.SelectedIndex = I
				
			End If
		Next 
		
		
		'DVC_SRup
		temp_byte = CByte(data_bytes(0) And &H7)
		For I = 0 To 7
			If temp_byte = I Then
				cboDVC_SRup.SelectedIndex = I
				
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H200D (8205).
	''' </summary>
	Private Sub cboRegH200D_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8205
		
		wordTemp = ValueSetRegH200D
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' Only the threshold selection, bits 0-2, is packed; bit 3 is left 0 in the byte built here.
	''' </summary>
	Private Function ValueSetRegH200D()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'UV_Detect_Threshold
		
		For I = 0 To 7
			If cboUV_Detect_Threshold.SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		ValueSetRegH200D = value_setting
		
	End Function
	
	Sub btnWriteH200D_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	Sub btnReadH200D_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8205(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Besides the threshold in bits 0-2, the read byte's bit 3 is shown in cboUV_Event_Detect as
	''' index 0 or 1.
	''' </summary>
	Sub UpdateDisplay_Reg8205(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'UV_Event_Detect
		temp_byte = CByte((data_bytes(0) And &H8) / (2 ^ 3))
		If temp_byte = 0 Then
			cboUV_Event_Detect.SelectedIndex = 0
		End If
		If temp_byte = 1 Then
			cboUV_Event_Detect.SelectedIndex = 1
		End If
		
		'UV_Detect_Threshold
		temp_byte = CByte(data_bytes(0) And &H7)
		For I = 0 To 7
			If temp_byte = I Then
				cboUV_Detect_Threshold.SelectedIndex = I
				
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H200E (8206).
	''' </summary>
	Private Sub cboRegH200E_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8206
		
		wordTemp = ValueSetRegH200E
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' Fsw fills bits 1-3 and the audio-filter flag bit 0; Fsw index 6 with the filter on gives 12
	''' Or 1 = 13 (&amp;H0D). Any filter index other than 1 leaves bit 0 clear.
	''' </summary>
	Private Function ValueSetRegH200E()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'Fsw
		
		For I = 0 To 7
			If cboFsw.SelectedIndex = I Then value_setting(0) = value_setting(0) Or (I * 2 ^ 1)
		Next 
		
		
		'Fsw AudioFilter
		
		If cboFsw_AudioFilter.SelectedIndex = 1 Then value_setting(0) = value_setting(0) Or 1
		
		ValueSetRegH200E = value_setting
		
	End Function
	
	Sub btnWriteH200E_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	Sub btnReadH200E_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8206(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' The byte 13 decodes to (13 And &amp;HE)/2 = 6 for cboFsw and 13 And 1 = 1 for the filter
	''' combo.
	''' </summary>
	Sub UpdateDisplay_Reg8206(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'Fsw
		temp_byte = CByte((data_bytes(0) And &HE) / (2 ^ 1))
		For I = 0 To 7
			If temp_byte = I Then
				cboFsw.SelectedIndex = I
				
			End If
		Next 
		
		
		'Fsw AudioFilter
		temp_byte = CByte(data_bytes(0) And &H1)
		If temp_byte = 0 Then
			cboFsw_AudioFilter.SelectedIndex = 0
		End If
		If temp_byte = 1 Then
			cboFsw_AudioFilter.SelectedIndex = 1
		End If
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H200F (8207).
	''' </summary>
	Private Sub cboRegH200F_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8207
		
		wordTemp = ValueSetRegH200F
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' Vo_OVP fills bits 0-1; selections past 3 add nothing.
	''' </summary>
	Private Function ValueSetRegH200F()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'Vo_OVP
		
		For I = 0 To 3
			If cboVo_OVP.SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		ValueSetRegH200F = value_setting
		
	End Function
	
	Sub btnWriteH200F_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	Sub btnReadH200F_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8207(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Reads back bits 0-1 only, matching the two bits ValueSetRegH200F writes.
	''' </summary>
	Sub UpdateDisplay_Reg8207(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'Vo_OVP
		temp_byte = CByte(data_bytes(0) And &H3)
		For I = 0 To 3
			If temp_byte = I Then
				cboVo_OVP.SelectedIndex = I
				
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H2010 (8208).
	''' </summary>
	Private Sub cboRegH2010_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8208
		
		wordTemp = ValueSetRegH2010
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' OC_Latchoff fills bits 0-2; an index of 8 or more, or no selection, leaves the byte 0.
	''' </summary>
	Private Function ValueSetRegH2010()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'OC_Latchoff
		
		For I = 0 To 7
			If cboOC_Latchoff.SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		ValueSetRegH2010 = value_setting
		
	End Function
	
	Sub btnWriteH2010_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	Sub btnReadH2010_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8208(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Only bits 0-2 of the read byte reach cboOC_Latchoff.
	''' </summary>
	Sub UpdateDisplay_Reg8208(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'OC_Latchoff
		temp_byte = CByte(data_bytes(0) And &H7)
		For I = 0 To 7
			If temp_byte = I Then
				cboOC_Latchoff.SelectedIndex = I
				
			End If
		Next 
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H2011 (8209).
	''' </summary>
	Private Sub cboRegH2011_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8209
		
		wordTemp = ValueSetRegH2011
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' Force_BuBo index 1 sets bit 1 (value 2); any other selection leaves the byte 0, and bit 0 is
	''' never set here.
	''' </summary>
	Private Function ValueSetRegH2011()
		Dim value_setting(0) As Byte
		
		value_setting(0) = 0
		
		'Force_BuBo
		
		If cboForce_BuBo.SelectedIndex = 1 Then value_setting(0) = value_setting(0) Or 2
		
		ValueSetRegH2011 = value_setting
		
	End Function
	
	Sub btnWriteH2011_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	Sub btnReadH2011_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8209(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Shows bit 1: &amp;H2 divided by 2 gives 0 or 1, matching the combo's two indexes.
	''' </summary>
	Sub UpdateDisplay_Reg8209(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		
		'Force_BuBo
		temp_byte = CByte((data_bytes(0) And &H2) / (2 ^ 1))
		If temp_byte = 0 Then
			cboForce_BuBo.SelectedIndex = 0
		End If
		If temp_byte = 1 Then
			cboForce_BuBo.SelectedIndex = 1
		End If
		
	End Sub
	
	''' <summary>
	''' Caches the packed value for register &amp;H2012 (8210).
	''' </summary>
	Private Sub cboRegH2012_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
		ReDim wordTemp(0)
		Dim index As Integer
		index = 8210
		
		wordTemp = ValueSetRegH2012
		
		RegVal2D(index, 0) = wordTemp(0)
		
	End Sub
	
	
	''' <summary>
	''' DCHG_En index 1 sets bit 2 (value 4) and DCHG_Res fills bits 0-1; enabled with resistor
	''' index 3 gives 4 Or 3 = 7.
	''' </summary>
	Private Function ValueSetRegH2012()
		Dim value_setting(0) As Byte
		Dim I As Integer
		
		value_setting(0) = 0
		
		'DCHG_En
		
		If cboDCHG_En.SelectedIndex = 1 Then value_setting(0) = value_setting(0) Or 4
		
		
		'DCHG_Res
		
		For I = 0 To 3
			If cboDCHG_Res.SelectedIndex = I Then value_setting(0) = value_setting(0) Or I
		Next 
		
		ValueSetRegH2012 = value_setting
		
	End Function
	
	Sub btnWriteH2012_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim data(0) As Integer
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		data(0) = RegVal2D(index, 0)
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			doSPMI.CMD_ext_reg_write_long(SPMIaddress, realindex, data, 0, 0, 0)
		Else
			WriteI2C(I2Caddress, 0, 0, index, 0, data(0), False, False, False, False, False, 0, 30, False, False)
		End If
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Last register in this group; the read flow matches the others, with UpdateDisplay_Reg8210
	''' unpacking on the I2C branch.
	''' </summary>
	Sub btnReadH2012_Click(ByVal sender As Object, ByVal e As EventArgs)
		Dim index As Integer
		Dim temp_byte() As Byte
		
		index = getControlIndex(CType(sender, Button))
		Dim realindex As Integer
		realindex = index
		
		If cboInterfaceSel.SelectedIndex > 0 Then
			CType(sender, Button).Enabled = False
			
			ReadRegClicked = realindex
			ReadRegClicked_bytes = 1
			doSPMI.CMD_ext_reg_read_long(SPMIaddress, realindex, 0, 0, 0, 0)
		Else
			temp_byte = ReadI2C(I2Caddress, 0, index, False, 1, False, False, False)
			RegVal2D(index, 0) = temp_byte(0)
			UpdateDisplay_Reg8210(temp_byte, index)
		End If
		
		Sleep(10)
		
	End Sub
	
	''' <summary>
	''' Decodes 7 back to enable 1, from (7 And 4)/4, and resistor 3, from 7 And 3.
	''' </summary>
	Sub UpdateDisplay_Reg8210(ByVal data_bytes() As Byte, ByVal index As Integer)
		Dim temp_byte As Byte
		Dim I As Integer
		
		'DCHG_En
		temp_byte = CByte((data_bytes(0) And &H4) / (2 ^ 2))
		If temp_byte = 0 Then
			cboDCHG_En.SelectedIndex = 0
		End If
		If temp_byte = 1 Then
			cboDCHG_En.SelectedIndex = 1
		End If
		
		'DCHG_Res
		temp_byte = CByte(data_bytes(0) And &H3)
		For I = 0 To 3
			If temp_byte = I Then
				cboDCHG_Res.SelectedIndex = I
			End If
		Next 
		
	End Sub
	
End Class
