' Event handlers for a device panel: they read and write two-byte values at a hex address, dump
' 128-byte or 96-byte blocks into ListBox1, pulse a reset, toggle a program mode, and edit the
' mode byte at &H80 through the eight-item ModeR checklist. MemCom selects the target area and
' sets Fadd and Ladd, which CheckAdd uses to check the typed address before any access. Device
' access lazily sets the shared flag MyDeviceDetected through FindTheHid. Commands sent with
' WriteToPIC are confirmed by ReadPIC followed by a check that ReadData(1) equals &HDD; any other
' value calls ReInit. For selector index 2, accesses are wrapped between a write of 0 at address 0
' and a write of 1 at &H60.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32.SafeHandles
Imports System.Threading
Imports System.Runtime.InteropServices

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Delegate taking three integer handles and passing back the detection flag, the read buffer
	''' and a success flag by reference.
	''' </summary>
	Private Delegate Sub ReadInputReportDelegate(ByVal readHandle As Integer, ByVal hidHandle As Integer, ByVal writeHandle As Integer, ByRef myDeviceDetected As Boolean, ByRef readBuffer() As Byte, ByRef success As Boolean)
	
	''' <summary>
	''' Reads two bytes at the address typed in Add2Byte and shows them in Data2ByteH and
	''' Data2ByteL. For example, with selector index 1 and "1A" typed, the address checks as 26 and
	''' is then read at 26 + 128 = 154 (&amp;H9A).
	''' </summary>
	Private Sub cmdRdByte2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRdByte2.Click
		Dim DataBytes(2) As Byte
		
		Try
			' Prefixing "&h" makes CInt parse the text as hex, so "7F" gives 127. Empty or non-hex
			' text throws, and the Catch below handles it.
			HexAdd = CInt("&h" & Add2Byte.Text)
			
			' The check runs before the +128 shift, so the typed address is always checked against
			' the unshifted range that MemCom set.
			If CheckAdd(HexAdd, Ladd, Fadd) = False Then
				MsgBox("Error: Invalid Address for the selected table")
				Exit Sub
			End If
			
			If MemCom.SelectedIndex = 2 Then    'Need to clear Register Bank control bit for all R0 to R95 Registers
				Writebyte(&HA2, 0, 0)
			End If
			
			If MemCom.SelectedIndex = 1 Then    'JUST FOR SFP EEPROM collection
				HexAdd = HexAdd + 128
			End If
			
			' Elements 0 and 1 of the returned array are shown as the high and low byte.
			DataBytes = readpacket(&HA2, HexAdd, 2) 'read 2 Bytes
			
			If MemCom.SelectedIndex = 2 Then    'Need to set Register Bank control bit for all R0 to R95 Registers
				Writebyte(&HA2, &H60, 1)
			End If
			
			' Hex gives no leading zero, so a byte value of 5 shows as "5", not "05".
			Data2ByteH.Text = Hex(DataBytes(0))
			Data2ByteL.Text = Hex(DataBytes(1))
			Exit Sub
			
		Catch exc As Exception
			HandleException(Me.Name, exc)
			Exit Sub
		End Try
	End Sub
	
	''' <summary>
	''' Writes the two hex bytes from Data2ByteH and Data2ByteL at the typed address, using the same
	''' range check and +128 shift as the read handler. It then requires the &amp;HDD
	''' acknowledgement. MemCom disables this button for index 2.
	''' </summary>
	Private Sub cmdWrByte2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWrByte2.Click
		Dim DataBytes(2) As Byte
		
		Try
			HexAdd = CInt("&h" & Add2Byte.Text)
			' Each CInt result is narrowed into a Byte. Text above FF, such as "1FF" = 511,
			' overflows and is handled by the Catch.
			DataBytes(0) = CInt("&h" & Data2ByteH.Text)
			DataBytes(1) = CInt("&h" & Data2ByteL.Text)
			
			If CheckAdd(HexAdd, Ladd, Fadd) = False Then
				MsgBox("Error: Invalid Address for the selected table")
				Exit Sub
			End If
			
			If MemCom.SelectedIndex = 2 Then    'Need to clear Register Bank control bit for all R0 to R95 Registers
				Writebyte(&HA2, 0, 0)
			End If
			
			If MemCom.SelectedIndex = 1 Then    'JUST FOR SFP EEPROM collection
				HexAdd = HexAdd + 128
			End If
			
			' The first packet carries &HA2 and the shifted address. The second carries the count
			' 2, the two data bytes and &H21. Both are sent before the acknowledgement is read.
			WriteToPIC(&H20, &H24, &HA2, &H24, HexAdd, 0, 0, 0)
			WriteToPIC(&H27, 2, DataBytes(0), DataBytes(1), 0, 0, &H21, 2)
			
			ReadPIC()
			' If ReadData(1) is not &HDD, ReInit runs and the handler exits before the bank-set
			' write below.
			If ReadData(1) <> &HDD Then
				ReInit()
				Exit Sub
			End If
			
			If MemCom.SelectedIndex = 2 Then    'Need to set Register Bank control bit for all R0 to R95 Registers
				Writebyte(&HA2, &H60, 1)
			End If
			Exit Sub
			
		Catch exc As Exception
			HandleException(Me.Name, exc)
			Exit Sub
		End Try
	End Sub
	
	''' <summary>
	''' Sets the valid address range and resets both address boxes when the memory selection
	''' changes. Indices 0 and 1 allow 0 to 7F. Index 2 allows 0 to 5F, which is 96 addresses
	''' matching the R0 to R95 names, and it disables both write buttons.
	''' </summary>
	Private Sub MemCom_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MemCom.SelectedIndexChanged
		
        Try

            ' For any index other than 0, 1 or 2 (for example -1 when nothing is selected), the
            ' boxes keep "0" and Fadd and Ladd keep their previous values.
            ByteAdd.Text = "0"
            Add2Byte.Text = "0"
            Select Case MemCom.SelectedIndex
                Case 0
                    'Display in HEX format
                    Fadd = &H0
                    Ladd = &H7F
                    ADDSpace.Text = "0h to 7Fh"
                    ByteAdd.Text = "00"
                    Add2Byte.Text = "00"
                    cmdWRByte.Enabled = True
                    cmdWrByte2.Enabled = True

                Case 1
                    'Display in HEX format
                    Fadd = &H0
                    Ladd = &H7F
                    ADDSpace.Text = "0h to 7fh"
                    ByteAdd.Text = "00"
                    Add2Byte.Text = "00"
                    cmdWRByte.Enabled = True
                    cmdWrByte2.Enabled = True

                Case 2
                    'Display in HEX format
                    Fadd = &H0
                    Ladd = &H5F
                    ADDSpace.Text = "0h to 5Fh"
                    ByteAdd.Text = "00"
                    Add2Byte.Text = "00"
                    cmdWRByte.Enabled = False
                    cmdWrByte2.Enabled = False

            End Select
        Catch exc As Exception
            HandleException(Me.Name, exc)
            Exit Sub
        End Try

    End Sub

    Private Sub LUTChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LUTChange.Click
		
		' UpdateT is stopped before the modal dialog opens and is not restarted in this handler.
		UpdateT.Enabled = False
		LUTSetting.ShowDialog()
		
	End Sub

    ''' <summary>
    ''' Flips PWRTIMER on every tick, so the flag completes one on/off cycle every two ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		'Check the PWR LED Timer
		
		If PWRTIMER = True Then
			PWRTIMER = False
		Else
			PWRTIMER = True
		End If
		
	End Sub
	
	''' <summary>
	''' Lists 128 bytes read from address 0 after WritebyteTurbo(&amp;HA2, 0, 1).
	''' </summary>
	Private Sub RSRAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RSRAM.Click
		Dim count As Integer
		Dim SRam_DataBytes() As Byte
		Dim DataString As String
		
        Dim NumBytes As Integer = 128

        ' ReDim with 128 gives 129 elements, indices 0 to 128. If no device is found, this
        ' zero-filled array is what the loop shows.
        ReDim SRam_DataBytes(NumBytes)

        ListBox1.Items.Clear()

        If MyDeviceDetected = False Then
            MyDeviceDetected = FindTheHid()
        End If

        If MyDeviceDetected = True Then
            WritebyteTurbo(&HA2, 0, 1)
            SRam_DataBytes = readpacket(&HA2, 0, NumBytes)
        End If
		
		'Display in Hex format
		ListBox1.Items.Add("Add Hex(Dec)/Data Hex(Dec)")
		
        For count = 0 To NumBytes - 1
            ' Each row shows the address and the data byte, each in hex with its decimal value in
            ' parentheses, for example "1F(31):       A(10)".
            DataString = "          " & Hex(count) & "(" & count & "):       " & Hex(SRam_DataBytes(count)) & "(" & SRam_DataBytes(count) & ")"
            ListBox1.Items.Add(DataString)
        Next count

    End Sub

    ''' <summary>
    ''' Same dump as RSRAM, but it starts at &amp;H80, the upper 128 addresses that selector index 1
    ''' reaches through its +128 shift.
    ''' </summary>
    Private Sub REEPROM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REEPROM.Click
        Dim count As Integer
        Dim RE2Prom_DataBytes() As Byte
        Dim DataString As String

        Dim NumBytes As Integer = 128

        ReDim RE2Prom_DataBytes(NumBytes)

        ListBox1.Items.Clear()

        If MyDeviceDetected = False Then
            MyDeviceDetected = FindTheHid()
        End If
        If MyDeviceDetected = True Then
            WritebyteTurbo(&HA2, 0, 1)
            RE2Prom_DataBytes = readpacket(&HA2, &H80, NumBytes)
        End If

        'Display in Hex format
        ListBox1.Items.Add("Add Hex(Dec)/Data Hex(Dec)")

        For count = 0 To NumBytes - 1
            DataString = "          " & Hex(count) & "(" & count & "):       " & Hex(RE2Prom_DataBytes(count)) & "(" & RE2Prom_DataBytes(count) & ")"
            ListBox1.Items.Add(DataString)
        Next count
    End Sub

    ''' <summary>
    ''' Lists the 96 registers, labelling each with its name from RegNames. UpdateT is stopped
    ''' during the read and restarted after the list is filled.
    ''' </summary>
    Private Sub RRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RRegisters.Click
        Dim count As Integer
        Dim R_DataBytes() As Byte
        Dim DataString As String

        Dim NumBytes As Integer = 96

        ReDim R_DataBytes(NumBytes)

        UpdateT.Enabled = False
        ListBox1.Items.Clear()

        'Register Name(Address) 
        Dim RegNames(NumBytes) As String
        RegNames(0) = "R0         ="
        RegNames(1) = "R1         ="
        RegNames(2) = "R2         ="
        RegNames(3) = "R3         ="
        RegNames(4) = "R4         ="
        RegNames(5) = "R5         ="
        RegNames(6) = "R6         ="
        RegNames(7) = "R7         ="
        RegNames(8) = "R8         ="
        RegNames(9) = "R9         ="
        RegNames(10) = "R10       ="
        RegNames(11) = "R11       ="
        RegNames(12) = "R12       ="
        RegNames(13) = "R13       ="
        RegNames(14) = "R14       ="
        RegNames(15) = "R15       ="
        RegNames(16) = "R16       ="
        RegNames(17) = "R17       ="
        RegNames(18) = "R18       ="
        RegNames(19) = "R19       ="
        RegNames(20) = "R20       ="
        RegNames(21) = "R21       ="
        RegNames(22) = "R22       ="
        RegNames(23) = "R23       ="
        RegNames(24) = "R24       ="
        RegNames(25) = "R25       ="
        RegNames(26) = "R26       ="
        RegNames(27) = "R27       ="
        RegNames(28) = "R28       ="
        RegNames(29) = "R29       ="
        RegNames(30) = "R30       ="
        RegNames(31) = "R31       ="
        RegNames(32) = "PRR       ="
        RegNames(33) = "DDR0      ="
        RegNames(34) = "Reserved  ="
        RegNames(35) = "ADCSRB    ="
        RegNames(36) = "ADCL      ="
        RegNames(37) = "ADCH      ="
        RegNames(38) = "ADCSRA    ="
        RegNames(39) = "ADMUX     ="
        RegNames(40) = "ACSR      ="
        RegNames(41) = "Reserved  ="
        RegNames(42) = "Reserved  ="
        RegNames(43) = "TIFR1     ="
        RegNames(44) = "TIMSK1    ="
        RegNames(45) = "USICR     ="
        RegNames(46) = "USISR     ="
        RegNames(47) = "USIDR     ="
        RegNames(48) = "USIBR     ="
        RegNames(49) = "Reserved  ="
        RegNames(50) = "PCMSK0    ="
        RegNames(51) = "GPIOR0    ="
        RegNames(52) = "GPIOR1    ="
        RegNames(53) = "GPIOR2    ="
        RegNames(54) = "PINB      ="
        RegNames(55) = "DDRB      ="
        RegNames(56) = "PORTB     ="
        RegNames(57) = "PINA      ="
        RegNames(58) = "DDRA      ="
        RegNames(59) = "PORTA     ="
        RegNames(60) = "EECR      ="
        RegNames(61) = "EEDR      ="
        RegNames(62) = "EEARL     ="
        RegNames(63) = "EEARH     ="
        RegNames(64) = "PCMSK1    ="
        RegNames(65) = "WDTCSR    ="
        RegNames(66) = "TCCR1C    ="
        RegNames(67) = "GTCCR     ="
        RegNames(68) = "ICR1L     ="
        RegNames(69) = "ICR1H     ="
        RegNames(70) = "CLKPR     ="
        RegNames(71) = "DWDR      ="
        RegNames(72) = "OCR1BL    ="
        RegNames(73) = "OCR1BH    ="
        RegNames(74) = "OCR1AL    ="
        RegNames(75) = "OCR1AH    ="
        RegNames(76) = "TCNT1L    ="
        RegNames(77) = "TCNT1H    ="
        RegNames(78) = "TCCR1B    ="
        RegNames(79) = "TCCR1A    ="
        RegNames(80) = "TCCR0A    ="
        RegNames(81) = "OSCCAL    ="
        RegNames(82) = "TCNT0     ="
        RegNames(83) = "TCCR0B    ="
        RegNames(84) = "MCUSR     ="
        RegNames(85) = "MCUCR     ="
        RegNames(86) = "OCR0A     ="
        RegNames(87) = "SPMCSR    ="
        RegNames(88) = "TIFR0     ="
        RegNames(89) = "TIMSK0    ="
        RegNames(90) = "GIFR      ="
        RegNames(91) = "GIMSK     ="
        RegNames(92) = "OCR0B     ="
        RegNames(93) = "SPL       ="
        RegNames(94) = "SPH       ="
        RegNames(95) = "SREG      ="

        If MyDeviceDetected = False Then
            MyDeviceDetected = FindTheHid()
        End If

        'Read Registers Needs Register Bank bit clear first
        If MyDeviceDetected = True Then
            WritebyteTurbo(&HA2, 0, 0)      'Need to clear Register Bank control bit for all R0 to R95 Registers
            ' The read happens while the bank bit is cleared, between the two WritebyteTurbo
            ' calls.
            R_DataBytes = readpacket(&HA2, 0, NumBytes)

            WritebyteTurbo(&HA2, &H60, 1)       'Need to set Register Bank control bit for all R0 to R95 Registers
        End If
        ListBox1.Items.Add("Name/Add Hex(Dec)/Data Hex(Dec)")
        For count = 0 To NumBytes - 1
            DataString = RegNames(count) & "      " & Hex(count) & "(" & count & "):         " & Hex(R_DataBytes(count)) & "(" & R_DataBytes(count) & ")"
            ListBox1.Items.Add(DataString)
        Next count

        UpdateT.Enabled = True


    End Sub
    ''' <summary>
    ''' Turns the button red, waits one second with the UI repainted before and after, and then
    ''' sends the &amp;H64 command. The button returns to light gray before the acknowledgement is
    ''' read.
    ''' </summary>
    Sub uCReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uCReset.Click

        UpdateT.Enabled = False

        Try

            If MyDeviceDetected = False Then
                MyDeviceDetected = FindTheHid()
            End If

            If MyDeviceDetected = True Then

                uCReset.BackColor = Color.Red
                ' Lets the red colour paint before the hold blocks the UI thread.
                System.Windows.Forms.Application.DoEvents()

                Thread.Sleep(1000) 'hold in RESET for one second

                System.Windows.Forms.Application.DoEvents()

                WriteToPIC(&H64, &H80, 0, 0, 0, 0, 0, 2)

                uCReset.BackColor = Color.LightGray

                ReadPIC()
                If ReadData(1) <> &HDD Then
                    ReInit()
                    Exit Sub
                End If
            End If

        Catch exc As Exception
            HandleException(Me.Name, exc)
            Exit Sub
        End Try

        ' This line is reached only if the acknowledgement succeeds or no device is found. After
        ' ReInit or an exception, UpdateT stays stopped.
        UpdateT.Enabled = True

    End Sub

    ''' <summary>
    ''' Switches modes according to the button's current caption. "Program" sends &amp;HFF, sets the
    ''' caption to "Normal" and calls Init. Any other caption sends 0, sets the caption to "Program"
    ''' and hides or disables the configuration controls.
    ''' </summary>
    Private Sub PROG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PROG.Click
		'Get the menu pressed
		Dim varCommand As Byte  'Toggle "FW update and Setup"
		
		Try
			
			If MyDeviceDetected = False Then
				MyDeviceDetected = FindTheHid()
			End If
			
			If MyDeviceDetected = True Then
				' The caption and colour change before the &H70 command is acknowledged, so they
				' change even if ReInit follows.
				If PROG.Text = "Program" Then
					varCommand = &HFF
					PROG.Text = "Normal"
					PROG.BackColor = System.Drawing.Color.Aqua
                    Init()
				Else
					varCommand = 0
					PROG.Text = "Program"
					PROG.BackColor = System.Drawing.Color.Red
					HFRD25r2.Visible = False
					GroupBox1.Visible = False
                    ConfigB.Enabled = False
                End If
				
				WriteToPIC(&H70, &H20, varCommand, 0, 0, 0, 0, 2)
				ReadPIC()
				If ReadData(1) <> &HDD Then
					ReInit()
					Exit Sub
				End If
				' UpdateEVKits runs only after a successful acknowledgement.
				UpdateEVKits()
            End If


        Catch exc As Exception
            HandleException(Me.Name, exc)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Packs ModeR items 0 to 7 into a 0/1 array, converts it with binarytodec and writes the
    ''' result to &amp;H80. It takes effect only after a reset.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		' Array1 has nine elements, and index 8 stays 0.
		Dim Array1(8) As Integer
		Dim i As Integer
		Dim myByte As Byte

        i = 0
        Do
            If ModeR.GetItemCheckState(i) = CheckState.Checked Then
                Array1(i) = 1
            Else
                Array1(i) = 0
            End If
            i = i + 1
        Loop While i <= 7

        myByte = binarytodec(Array1)
        Writebyte(&HA2, &H80, myByte)

        MsgBox("You must press reset or cycle power for settings to take effect")

	End Sub
	
	''' <summary>
	''' Writes the mode byte &amp;H25 and mirrors it in ModeR. &amp;H25 is binary 00100101, so items
	''' 0, 2 and 5, matching bits 0, 2 and 5, are checked.
	''' </summary>
	Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		
		Writebyte(&HA2, &H80, &H25)
		
		ModeR.SetItemCheckState(0, System.Windows.Forms.CheckState.Checked)
		ModeR.SetItemCheckState(1, System.Windows.Forms.CheckState.Unchecked)
		ModeR.SetItemCheckState(2, System.Windows.Forms.CheckState.Checked)
		ModeR.SetItemCheckState(3, System.Windows.Forms.CheckState.Unchecked)
		ModeR.SetItemCheckState(4, System.Windows.Forms.CheckState.Unchecked)
		ModeR.SetItemCheckState(5, System.Windows.Forms.CheckState.Checked)
		ModeR.SetItemCheckState(6, System.Windows.Forms.CheckState.Unchecked)
		ModeR.SetItemCheckState(7, System.Windows.Forms.CheckState.Unchecked)

        MsgBox("You must press reset or cycle power for settings to take effect")
	End Sub
	
    ''' <summary>
    ''' Reads the mode byte at &amp;H80 and sets ModeR item i from element i of dectobinary's
    ''' result.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		
		Dim ByteRead As Integer
		Dim Array1() As Integer
		Dim i As Integer
		
		ByteRead = Readbyte(&HA2, &H80)

        Array1 = dectobinary(ByteRead)

        ' The loop follows UBound of the returned array, so the array must not have more elements
        ' than ModeR has items, or SetItemCheckState throws. There is no Try in this handler.
        For i = 0 To UBound(Array1)

            If Array1(i) = 1 Then
                ModeR.SetItemCheckState(i, System.Windows.Forms.CheckState.Checked)
            Else
                ModeR.SetItemCheckState(i, System.Windows.Forms.CheckState.Unchecked)
            End If

        Next i
    End Sub

    ''' <summary>
    ''' Double-clicking toggles the USBSupply check box. The message names the new supply before the
    ''' box changes, and then Init runs.
    ''' </summary>
    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
		
		If USBSupply.CheckState = System.Windows.Forms.CheckState.Checked Then
			MsgBox("Switching to External Supply")
			USBSupply.CheckState = System.Windows.Forms.CheckState.Unchecked
			Init()
		Else
			MsgBox("Switching to USB Supply")
            USBSupply.CheckState = System.Windows.Forms.CheckState.Checked
			Init()
		End If
	End Sub

End Class
