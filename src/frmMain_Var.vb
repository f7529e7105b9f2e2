' Reads, writes and monitors device registers through a USB HID link, with WriteToPIC sending
' 8-byte commands and ReadPIC filling ReadData. Most transactions finish with a ReadPIC whose
' first byte must be 221, and any other value calls ReInit and abandons the operation. Readbyte,
' Writebyte, readpacket and WritePacket build addressed register access on this exchange, and the
' supply monitor, the HFRD25r2 panel and the memory buttons build on those. MyDeviceDetected is
' shared state set lazily by FindTheHid, and HexAdd and HexData carry parsed user input between
' handlers.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32.SafeHandles
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Clears the supply readouts and sends two setup commands (value 3 to &amp;H6E, then 6 to
	''' &amp;H6C, each with delay 210). It then loads the ADJ3V slider from device 160 (&amp;HA0)
	''' register 2, the same register SupplyADJ_MouseUp writes.
	''' </summary>
	Private Sub InitSupplyMon()
		Try
			Dim k As Byte
			Dim mVCC As Byte
			Dim mDelay As Byte
			
			VRANGEFLAG = False
			VRX.Text = "0"
			IRX.Text = "0"
			VTX.Text = "0"
			ITX.Text = "0"
			
			mVCC = &H3
			mDelay = 210
			
			WriteToPIC(&H20, &H24, &H6E, &H24, mVCC, &H24, mDelay, &H21)
			
			mVCC = &H6
			mDelay = 210
			
			WriteToPIC(&H20, &H24, &H6C, &H24, mVCC, &H24, mDelay, &H21)
			' A command ending in 2 precedes each status read in this file; here it is followed by
			' the 221 check.
			WriteToPIC(0, 0, 0, 0, 0, 0, 0, 2)
			
			ReadPIC()
			If ReadData(1) <> 221 Then
				ReInit()
				Exit Sub
			End If
			
			' A stored value above 100 is rewritten as 100 before it reaches the slider, so a
			' stored 150 shows as 100.
			k = Readbyte(160, 2)
			If k > 100 Then
				Writebyte(160, 2, 100)
			End If
			ADJ3V.Value = Readbyte(160, 2)
			
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	''' <summary>
	''' Bit 1 of the &amp;H77 reply must be set; for example, a reply of 3 passes and 1 fails. Each
	''' readout is then coloured red or black. With Option Strict Off the label text is converted to
	''' Double for each comparison, so non-numeric text throws into HandleException.
	''' </summary>
	Private Sub PWRCHECK()
		Dim SERIOUSERROR As Boolean
		SERIOUSERROR = False
		
		Try
			
			
			WriteToPIC(&H77, 0, 0, 0, 0, 0, 0, 0)
			ReadPIC()
			
			If (ReadData(1) And &H2) <> &H2 Then
				UpdateT.Enabled = False
				' Lets pending UI events run after the timer stops and before ReInit.
				System.Windows.Forms.Application.DoEvents()
				ReInit()
				Exit Sub
			End If
			
			UpdateSupply()
			System.Windows.Forms.Application.DoEvents()
			
			' The voltage window is 2.97 to 3.63, which is 3.3 minus and plus 10%.
			If VRX.Text > 3.63 Or VRX.Text < 2.97 Then
				VRX.ForeColor = System.Drawing.Color.Red
				SERIOUSERROR = True
			Else
				VRX.ForeColor = System.Drawing.Color.Black
			End If
			
			If VTX.Text > 3.63 Or VTX.Text < 2.97 Then
				VTX.ForeColor = System.Drawing.Color.Red
				SERIOUSERROR = True
			Else
				VTX.ForeColor = System.Drawing.Color.Black
			End If
			
			' RX current must be 50 to 200, while TX current below accepts down to 30.
			If IRX.Text > 200 Or IRX.Text < 50 Then
				IRX.ForeColor = System.Drawing.Color.Red
				SERIOUSERROR = True
			Else
				IRX.ForeColor = System.Drawing.Color.Black
			End If
			
			If ITX.Text > 200 Or ITX.Text < 30 Then
				ITX.ForeColor = System.Drawing.Color.Red
				SERIOUSERROR = True
			Else
				ITX.ForeColor = System.Drawing.Color.Black
			End If
			
			
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
		
		
	End Sub
	
	
	''' <summary>
	''' Stops the UpdateT timer while the slider is held, and MouseUp restarts it.
	''' </summary>
	Private Sub SupplyADJ_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ADJ3V.MouseDown
		UpdateT.Enabled = False
	End Sub
	
	
	''' <summary>
	''' Writebyte handles its own exceptions, so the timer is re-enabled even when the write fails.
	''' </summary>
	Private Sub SupplyADJ_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ADJ3V.MouseUp
		Dim NewVCC As Byte
		NewVCC = CByte(ADJ3V.Value)
		Try
			
			Writebyte(&HA0, 2, NewVCC)
			UpdateT.Enabled = True
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	''' <summary>
	''' Currents are read first because each voltage is corrected by its matching current. ReadData
	''' bytes 1–2 hold the RX pair and 3–4 the TX pair, and each pair is merged by MonToDec2 after
	''' the high byte passes through CutTo2. A current is 0.4 times the raw value, so a raw 250
	''' shows 100.
	''' </summary>
	Private Sub UpdateSupply()
		Dim ADC(2) As Byte
		
		Dim VRX_V As Double
		Dim ITX_V As Double
		Dim VTX_V As Double
		Dim IRX_V As Double
		
		WriteToPIC(&H20, &H24, &H6D, &H28, 0, 0, &H21, 2)
		
		ReadPIC()
		ADC(0) = CutTo2(dectobinary(ReadData(1)))
		ADC(1) = ReadData(2)
		IRX_V = (1000% * (0.004 * MonToDec2(ADC(0), ADC(1)))) / 10%
		IRX.Text = Str(CInt(IRX_V))
		
		
		ADC(0) = CutTo2(dectobinary(ReadData(3)))
		ADC(1) = ReadData(4)
		ITX_V = (1000% * (0.004 * MonToDec2(ADC(0), ADC(1)))) / 10%
		ITX.Text = Str(CInt(ITX_V))
		
		' The second ReadPIC fetches the status reply that follows the data.
		ReadPIC()
		If ReadData(1) <> 221 Then
			ReInit()
			Exit Sub
		End If
		
		WriteToPIC(&H20, &H24, &H6F, &H28, 0, 0, &H21, 2)
		
		ReadPIC()
		ADC(0) = CutTo2(dectobinary(ReadData(1)))
		ADC(1) = ReadData(2)
		' Subtracts 0.000576 per unit of current: a raw 850 with current 100 gives 3.4 − 0.0576 =
		' 3.3424.
		VRX_V = ((0.004 * MonToDec2(ADC(0), ADC(1))) - (0.000576 * IRX_V))
		VRX.Text = Format(Str(VRX_V), "fixed")
		
		ADC(0) = CutTo2(dectobinary(ReadData(3)))
		ADC(1) = ReadData(4)
		VTX_V = ((0.004 * MonToDec2(ADC(0), ADC(1))) - (0.000576 * ITX_V))
		VTX.Text = Format(Str(VTX_V), "fixed")
		
		ReadPIC()
		If ReadData(1) <> 221 Then
			ReInit()
			Exit Sub
		End If
		
	End Sub
	
	''' <summary>
	''' Sends DevAdd with the register, then DevAdd+1 (for &amp;HA2 that is &amp;HA3) to read. The
	''' first ReadPIC returns the data and the second returns the status. If the device is not found
	''' or the status fails, the function returns 0.
	''' </summary>
	Function Readbyte(ByRef DevAdd As Byte, ByRef DataAdd As Byte) As Byte
		Dim Data As Byte
		
		Try
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				WriteToPIC(&H20, &H24, DevAdd, &H24, DataAdd, &H20, &H24, DevAdd + 1)
				
				WriteToPIC(&H25, &H23, &H21, 0, 0, 0, 0, 2)
				
				ReadPIC()
				Data = ReadData(1)
				ReadPIC()
				If ReadData(1) <> 221 Then
					ReInit()
					Exit Function
				End If
				Readbyte = Data
				
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Function
	
	''' <summary>
	''' Sends the same command sequence as Readbyte.
	''' </summary>
	Function ReadbyteTurbo(ByRef DevAdd As Byte, ByRef DataAdd As Byte) As Byte
		Dim Data As Byte
		
		Try
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				WriteToPIC(&H20, &H24, DevAdd, &H24, DataAdd, &H20, &H24, DevAdd + 1)
				WriteToPIC(&H25, &H23, &H21, 0, 0, 0, 0, 2)
				
				ReadPIC()
				Data = ReadData(1)
				ReadPIC()
				If ReadData(1) <> 221 Then
					ReInit()
					Exit Function
				End If
				ReadbyteTurbo = Data
				
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Function
	
	
	''' <summary>
	''' Device, register and data travel in one command, and the following all-zero command precedes
	''' the status read.
	''' </summary>
	Sub Writebyte(ByRef DevAdd As Byte, ByRef DataAdd As Byte, ByRef Data As Byte)
		
		Try
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				WriteToPIC(&H20, &H24, DevAdd, &H24, DataAdd, &H24, Data, &H21)
				
				WriteToPIC(0, 0, 0, 0, 0, 0, 0, 2)
				
				ReadPIC()
				If ReadData(1) <> 221 Then
					ReInit()
					Exit Sub
				End If
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	''' <summary>
	''' Sends the same command sequence as Writebyte.
	''' </summary>
	Sub WritebyteTurbo(ByRef DevAdd As Byte, ByRef DataAdd As Byte, ByRef Data As Byte)
		
		Try
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				WriteToPIC(&H20, &H24, DevAdd, &H24, DataAdd, &H24, Data, &H21)
				
				WriteToPIC(0, 0, 0, 0, 0, 0, 0, 2)
				
				ReadPIC()
				If ReadData(1) <> 221 Then
					ReInit()
					Exit Sub
				End If
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	''' <summary>
	''' Writes eight bytes as two 4-byte chunks at DataAdd and DataAdd+4, so Data needs indexes 0 to
	''' 7. If the first chunk's status fails, the second chunk is not sent.
	''' </summary>
	Sub WritePacket(ByRef DevAdd As Byte, ByRef DataAdd As Byte, ByRef Data() As Byte)
		
		Try
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				WriteToPIC(&H20, &H24, DevAdd, &H24, DataAdd, 0, 0, 0)
				
				WriteToPIC(&H27, 4, Data(0), Data(1), Data(2), Data(3), &H21, 2)
				
				ReadPIC()
				If ReadData(1) <> 221 Then
					ReInit()
					Exit Sub
				End If
				WriteToPIC(&H20, &H24, DevAdd, &H24, DataAdd + 4, 0, 0, 0)
				
				WriteToPIC(&H27, 4, Data(4), Data(5), Data(6), Data(7), &H21, 2)
				
				ReadPIC()
				If ReadData(1) <> 221 Then
					ReInit()
					Exit Sub
				End If
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	''' <summary>
	''' ReDim data(num) gives num+1 elements, and index num is never filled. The data comes in
	''' 8-byte blocks, using &amp;H28 for an exact final 8 and &amp;H26 with the remainder
	''' otherwise. For num=11, one &amp;H2D block fills 0–7 and &amp;H26 fetches 3 bytes into 8–10.
	''' For num=16, one &amp;H2D block is followed by &amp;H28 for 8–15. The array is returned even
	''' after a failure.
	''' </summary>
	Function readpacket(ByRef DevAdd As Byte, ByRef DataAdd As Byte, ByRef num As Integer) As Byte()
		
		Dim data() As Byte
		Dim Ktemp As Integer
		ReDim data(num)
		
		Dim J, NumS, Kb, Ka As Integer
		
		Try
			
			NumS = num Mod 8
			J = 0
			Ktemp = num
			
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				WriteToPIC(&H20, &H24, DevAdd, &H24, DataAdd, &H20, &H24, DevAdd + 1)
				' The loop stops at exactly 8 remaining bytes so that the last block takes the
				' &H28 branch.
				While Ktemp > 8
					WriteToPIC(&H2D, 0, 0, 0, 0, 0, 0, 0)
					ReadPIC()
					Ka = 1
					For Kb = J To J + 7
						data(Kb) = ReadData(Ka)
						Ka = Ka + 1
					Next Kb
					J = J + 8
					Ktemp = Ktemp - 8
				End While
				If Ktemp = 8 Then
					WriteToPIC(&H28, &H23, &H21, 0, 0, 0, 0, 2)
					ReadPIC()
					Ka = 1
					For Kb = J To J + 7
						data(Kb) = ReadData(Ka)
						Ka = Ka + 1
					Next Kb
				Else
					WriteToPIC(&H26, NumS, 0, &H21, 0, 0, 0, 2)
					ReadPIC()
					Ka = 1
					For Kb = J To J + NumS - 1
						data(Kb) = ReadData(Ka)
						Ka = Ka + 1
					Next Kb
				End If
				ReadPIC()
				If ReadData(1) <> 221 Then
					ReInit()
					readpacket = data
					Exit Function
				End If
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
		
		readpacket = data
		
	End Function
	
	
	''' <summary>
	''' Clicking while the label reads "Disabled" sends 0 and relabels the button "Enabled";
	''' otherwise it sends 255 and relabels it "Disabled". The value goes out in a &amp;H60, 8
	''' command.
	''' </summary>
	Private Sub TXENABLE_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TXENABLE.Click
		Dim TXEN As Byte
		Try
			
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				If TXENABLE.Text = "Disabled" Then
					TXEN = 0
					TXENABLE.Text = "Enabled"
					TXENABLE.BackColor = System.Drawing.Color.Aqua
				Else
					TXEN = 255
					TXENABLE.Text = "Disabled"
					TXENABLE.BackColor = System.Drawing.Color.LightGray
				End If
				WriteToPIC(&H60, 8, TXEN, 0, 0, 0, 0, 2)
				ReadPIC()
				
				If ReadData(1) <> 221 Then
					ReInit()
					Exit Sub
				End If
				
				UpdateEVKits()
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	''' <summary>
	''' Copies TARR elements 0–7 into C and 8–15 into B, clears C(0) to C(3), then converts B into
	''' data(0) and C into data(1). When dectobinary yields eight or fewer elements, B stays all
	''' zero; data(2) is never set.
	''' </summary>
	Private Function MONTOBYTE(ByRef D As Integer) As Byte()
		Dim data(2) As Byte
		Dim T As Integer
		Dim TARR(16) As Integer
		Dim C(8) As Integer
		Dim B(8) As Integer
		Try
			TARR = dectobinary(D)
			If UBound(TARR) > 7 Then
				For T = 0 To 7
					C(T) = TARR(T)
					B(T) = TARR(T + 8)
				Next T
			Else
				For T = 0 To 7
					C(T) = TARR(T)
				Next T
			End If
			For T = 0 To 3
				C(T) = 0
			Next T
			
			data(0) = binarytodec(B)
			data(1) = binarytodec(C)
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
		MONTOBYTE = data
	End Function
	
	''' <summary>
	''' Reads 11 bytes from &amp;HA2 starting at register 14 and maps them to temperature, Vcc,
	''' bias, imd and table fields. The display depends on the two combo boxes.
	''' </summary>
	Private Sub uCUpdate()
		
		Dim Bias, vcc, T, imd1, imd2 As Double
		Dim TSTAT As Byte
		Dim TempH, TempL, VccH, VccL, BiasH, BiasL, Imd1L, Imd2H, Imd2L As Byte
		Dim LA As Integer
		Dim TI As Integer
		
		Try
			Dim ADC(13) As Byte
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				ADC = readpacket(&HA2, 14, 11)
				
				TempH = ADC(0)
				TempL = ADC(1)
				VccH = ADC(2)
				VccL = ADC(3)
				BiasH = ADC(4)
				BiasL = ADC(5)
				Imd1L = ADC(6)
				Imd2H = ADC(7)
				Imd2L = ADC(8)
				LA = ADC(9)
				TI = ADC(10)
				
				' The status is read at register index+88 and inverted, so 200 shows as 55.
				TSTAT = Readbyte(&HA2, ADC(10) + 88)
				TSTAT = 255 - TSTAT
				
				vcc = MonToDec(VccH, VccL)
				Bias = MonToDec(BiasH, BiasL)
				imd1 = MonToDec(0, Imd1L)
				imd2 = MonToDec(Imd2H, Imd2L)
				T = MonToDec(TempH, TempL)
				
				' The displayed value is LA minus 40, so 65 shows as 25.
				CalTemp.Text = CStr(LA - 40)
				TIndex.Text = CStr(TI)
				
				' With Resistance index 2 the LUTS label is left unchanged.
				Select Case Resistance.SelectedIndex
					Case 0
						LUTS.Text = Hex(TSTAT)
					Case 1
						LUTS.Text = Str(TSTAT)
					Case 3
						LUTS.Text = Format(Str(TSTAT), "fixed") & " V"
				End Select
				
				Select Case RD25R2Units.SelectedIndex
					
					Case 0 'hex
						BIASMON.Text = Hex(Bias) & " h"
						TEMPMON.Text = Hex(T) & " h"
						VCCMON.Text = Hex(vcc) & " h"
						IMD1MON.Text = Hex(imd1) & " h"
						IMD2MON.Text = Hex(imd2) & " h"
						
					Case 1 'dec
						BIASMON.Text = CStr(Bias)
						TEMPMON.Text = CStr(T)
						VCCMON.Text = CStr(vcc)
						IMD1MON.Text = CStr(imd1)
						IMD2MON.Text = CStr(imd2)
						
						
					Case 2 'volts and amps
						TEMPMON.Text = CalTemp.Text
						VCCMON.Text = Format(Str((vcc + 104.38) / 97.56), "Fixed") & " V"
						' A raw bias of 140 gives 140 × 0.00107421875 / 0.014 ≈ 10.74 mA.
						BIASMON.Text = (Format(Str(Bias * 0.00107421875 / 0.014), "Fixed") & " mA")
						IMD1MON.Text = (Format(Str(imd1 * 0.004296875 / 0.0015), "Fixed") & " uA")
						IMD2MON.Text = Format(Str(imd2 * 0.00107421875), "Fixed") & " V"
					Case Else
				End Select
				
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	''' <summary>
	''' Shows the panel, sets the combo defaults and sends &amp;H70, 4. Each bit of &amp;HA2
	''' register &amp;H80, as returned by dectobinary, then sets the matching ModeR item checked or
	''' unchecked.
	''' </summary>
	Private Sub HFRD25r2Init()
		Dim I As Integer
		Dim BA() As Integer
		
		Try
			HFRD25r2.Visible = True
			
			GroupBox1.Visible = True
			System.Windows.Forms.Application.DoEvents()
			MemCom.SelectedIndex = 1
			Resistance.SelectedIndex = 0
			RD25R2Units.SelectedIndex = 0
			
			System.Windows.Forms.Application.DoEvents()
			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If MyDeviceDetected Then
				
				WriteToPIC(&H70, 4, 0, 0, 0, 0, 0, 0)
				
				BA = dectobinary(Readbyte(&HA2, &H80))
				For I = 0 To UBound(BA)
					If BA(I) = 1 Then
						ModeR.SetItemCheckState(I, System.Windows.Forms.CheckState.Checked)
					Else
						ModeR.SetItemCheckState(I, System.Windows.Forms.CheckState.Unchecked)
					End If
				Next I
				
			End If
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
		
	End Sub
	
	
	''' <summary>
	''' The range is inclusive, so with FA=0 and LA=127 an address of 127 passes and 128 fails.
	''' </summary>
	Function CheckAdd(ByRef BM As Byte, ByRef LA As Byte, ByRef FA As Byte) As Boolean
		CheckAdd = True
		If BM > LA Or BM < FA Then CheckAdd = False
		Exit Function
	End Function
	
	''' <summary>
	''' Normalises the edited box with checkvalue and parses it as hex into HexData. Text above FF
	''' overflows CByte and goes to HandleException.
	''' </summary>
	Private Sub DAChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByteData.TextChanged, ByteAdd.TextChanged, Add2Byte.TextChanged, Data2ByteH.TextChanged, Data2ByteL.TextChanged
		Try
			
			Dim S As String
			S = CType(sender, System.Windows.Forms.TextBox).Text
			S = checkvalue(S)
			HexData = CByte(CInt("&h" & S))
			CType(sender, System.Windows.Forms.TextBox).Text = S
			
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	''' <summary>
	''' With MemCom index 2 the read is bracketed by writing 0 to register 0 and then 1 to &amp;H60.
	''' With index 1 the address is offset by 128, so &amp;H0A becomes &amp;H8A.
	''' </summary>
	Private Sub cmdRdByte_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRDByte.Click
		Try
			
			HexAdd = CByte(CInt("&h" & ByteAdd.Text))
			If CheckAdd(HexAdd, Ladd, Fadd) = False Then
				MsgBox("Error: Invalid Address for the selected table")
				Exit Sub
			End If
			If MemCom.SelectedIndex = 2 Then Call Writebyte(&HA2, 0, 0)
			If MemCom.SelectedIndex = 1 Then HexAdd = HexAdd + 128
			
			
			ByteData.Text = Hex(ReadbyteTurbo(&HA2, HexAdd))
			If MemCom.SelectedIndex = 2 Then Call Writebyte(&HA2, &H60, 1)
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
	Private Sub cmdWrByte_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWRByte.Click
		Try
			
			HexAdd = CByte(CInt("&h" & ByteAdd.Text))
			
			HexData = CByte(CInt("&h" & ByteData.Text))
			
			' The data is parsed before the range check, so bad data text throws even when the
			' address is valid.
			If CheckAdd(HexAdd, Ladd, Fadd) = False Then
				MsgBox("Error: Invalid Address for the selected table")
				Exit Sub
			End If
			
			If MemCom.SelectedIndex = 2 Then Call Writebyte(&HA2, 0, 0)
			If MemCom.SelectedIndex = 1 Then HexAdd = HexAdd + 128
			WritebyteTurbo(&HA2, HexAdd, HexData)
			
			If MemCom.SelectedIndex = 2 Then Call Writebyte(&HA2, &H60, 1)
		Catch ex As Exception
			
			HandleException(Me.Name, ex)
			
		End Try
	End Sub
	
End Class
