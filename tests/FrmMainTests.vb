Option Strict Off
Option Explicit On
Imports System.Reflection
Imports GEPON

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Drives the window as the program runs it (frmMain's default instance) on a stand-in board of the test's own
Public Class FrmMainTests
	Implements IDisposable

	''' <summary>
	''' Memory lines give a device, a start address and bytes: A2 holds the monitor block from
	''' &amp;H0E up to temperature index &amp;H0C at &amp;H18, table entry 100 = &amp;H9B and mode
	''' byte &amp;H80 = &amp;H25.
	''' </summary>
	Const GoodBoard As String = "status 06" & vbLf & "memory A0 02 19" & vbLf & "memory A2 0E 01 90 00 DA 00 82 40 01 2C 41 0C" & vbLf &
		"memory A2 64 9B" & vbLf & "memory A2 80 25" & vbLf & "readings 6C 00 FA 00 C8" & vbLf & "readings 6E 03 48 03 4D"
	''' <summary>
	''' Must match ReInit's text exactly to be counted in Told.
	''' </summary>
	Const NoAnswer As String = "The board did not answer. Check it and press Initialize/Test Communication."

	Private BoardFile As String = IO.Path.GetTempFileName()
	Private Main As frmMain
	Private Told As New List(Of String)
	''' <summary>
	''' Ticks on the UI thread even while a message box or dialog is modal, so blocking calls in the
	''' form can be answered.
	''' </summary>
	Private Closer As New Timer With {.Interval = 20}
	Private OnLUTSetting As Action(Of LUTSetting)

	''' <summary>
	''' Plugged caches by path, so this is the same board object the program opened, and a test can
	''' read or change its state between ticks.
	''' </summary>
	Private Function Board() As StandInBoard
		Return StandInBoard.Plugged(BoardFile)
	End Function

	Private Sub Start(Optional ByVal boardText As String = GoodBoard)
		IO.File.WriteAllText(BoardFile, boardText)
		' FindDevice reads this variable, so it must be set before any button searches for the
		' board.
		Environment.SetEnvironmentVariable("GEPON_BOARD", BoardFile)
		AddHandler Closer.Tick, AddressOf Answer
		Closer.Start()
		Main = Global.GEPON.My.MyProject.Forms.frmMain
		Main.Show()
	End Sub

	Private Sub Configure()
		Start()
		Main.InitPCB.PerformClick()
		Main.List1.SelectedIndex = 0
		Main.ConfigB.PerformClick()
		' Lets UpdateT tick so the panel is filled from the board before the test looks.
		Pump(600)
	End Sub

	'Reads and closes each message box; hands the look-up table dialog to the test
	Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
		' ToList takes a copy, so closing forms inside the loop doesn't disturb the enumeration.
		For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
			If TypeOf open Is LUTSetting AndAlso OnLUTSetting IsNot Nothing Then
				Dim handOver As Action(Of LUTSetting) = OnLUTSetting
				' Cleared before the call, since handOver's click can let Closer tick again while
				' the dialog is still open.
				OnLUTSetting = Nothing
				handOver(open)
			ElseIf open.GetType().Name = "MessageBoxForm" Then
				' The message box form and its text field are private to the Windows Forms
				' implementation and are reached by reflection.
				Told.Add(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
				open.Close()
			End If
		Next
	End Sub

	''' <summary>
	''' A wall-clock wait that keeps processing messages, so timers fire during it.
	''' </summary>
	Private Sub Pump(ByVal milliseconds As Integer)
		Dim stopAt As Date = Now.AddMilliseconds(milliseconds)
		Do While Now < stopAt
			Application.DoEvents()
			Threading.Thread.Sleep(10)
		Loop
	End Sub

	''' <summary>
	''' Calls a protected Control.OnXxx by reflection, for events such as mouse up or double click
	''' that have no PerformClick.
	''' </summary>
	Private Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
		GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {args})
	End Sub

	Private Function Checked() As Integer()
		Return Main.ModeR.CheckedIndices.Cast(Of Integer)().ToArray()
	End Function

	Public Sub Dispose() Implements IDisposable.Dispose
		Closer.Dispose()
		If Main IsNot Nothing Then Main.Dispose()
		Environment.SetEnvironmentVariable("GEPON_BOARD", Nothing)
		IO.File.Delete(BoardFile)
	End Sub

	<Fact>
	Public Sub WindowIsMadeWithItsResources()
		Start()
		Assert.Equal("GEPON Evaluation Software", Main.Text)
		Assert.NotNull(Main.Icon)
		Assert.All(New PictureBox() {Main._Picture2_1, Main.USBOK, Main._Picture6_4, Main.TXLED, Main.SDLED, Main.PictureBox2, Main._Picture6_1, Main.PWRLED, Main._Picture6_3, Main.PictureBox1}, Sub(picture) Assert.NotNull(picture.Image))
	End Sub

	<Fact>
	Public Sub InitializeListsTheBoard()
		Start()
		Main.InitPCB.PerformClick()
		Assert.Equal(New Object() {"HFRD-25.2"}, Main.List1.Items.Cast(Of Object)().ToArray())
		' Status 06 sets bits 1 and 2, so PWR and SD show; TX shows only when bit 3 of Lines60 is
		' set.
		Assert.True(Main.USBOK.Visible And Main.ConfigB.Enabled And Main.PWRLED.Visible And Main.SDLED.Visible)
		Assert.False(Main.TXLED.Visible)
		Assert.Empty(Told)
	End Sub

	<Fact>
	Public Sub InitializeWithNoBoardTellsTheUser()
		Start()
		' FindDevice checks that the file exists, so deleting it after Start leaves no board.
		IO.File.Delete(BoardFile)
		Main.InitPCB.PerformClick()
		Assert.Equal({"No board was found on the USB."}, Told)
		Assert.False(Main.ConfigB.Enabled Or Main.USBOK.Visible)
	End Sub

	<Fact>
	Public Sub ConfigureShowsThePanelFromTheBoard()
		Start(GoodBoard.Replace("A0 02 19", "A0 02 96"))
		Main.InitPCB.PerformClick()
		' Pressed before any row is selected, so only the prompt appears.
		Main.ConfigB.PerformClick()
		Assert.Equal({"Highlight a board in the list, then press Configure."}, Told)
		Assert.False(Main.HFRD25r2.Visible)

		Main.List1.SelectedIndex = 0
		Main.ConfigB.PerformClick()
		Assert.True(Main.HFRD25r2.Visible And Main.GroupBox1.Visible And Main.UpdateT.Enabled And Main.TXENABLE.Enabled And Main.PROG.Enabled And Main.uCReset.Enabled)
		' Mode byte &H25 sets bits 0, 2 and 5.
		Assert.Equal({0, 2, 5}, Checked())
		'A stored setting over 100 is written back as 100
		Assert.Equal(100, Main.ADJ3V.Value)
		Assert.Equal(100, Board().Memory(&HA0)(2))
	End Sub

	<Fact>
	Public Sub TickShowsSuppliesMonitorsAndLeds()
		Configure()
		Assert.Equal({"3.33", "3.30", " 80", " 100"}, {Main.VTX.Text, Main.VRX.Text, Main.ITX.Text, Main.IRX.Text})
		Assert.Equal(Color.Black, Main.IRX.ForeColor)
		' TEMPMON is bytes 01 90 at &H0E and &H0F, TIndex is &H0C at &H18, and LUTS is 255 - &H9B
		' = &H64, the inversion LUTSetting uses.
		Assert.Equal({"190 h", "DA h", "82 h", "40 h", "12C h", "25", "12", "64"}, {Main.TEMPMON.Text, Main.VCCMON.Text, Main.BIASMON.Text, Main.IMD1MON.Text, Main.IMD2MON.Text, Main.CalTemp.Text, Main.TIndex.Text, Main.LUTS.Text})

		Main.RD25R2Units.SelectedIndex = 1
		Pump(400)
		Assert.Equal("218", Main.VCCMON.Text)

		Main.RD25R2Units.SelectedIndex = 2
		Board().Readings(&H6C) = New Byte() {0, &H64, 0, &HC8}
		' Status 2 keeps only bit 1, so PWRLED stays and SDLED goes.
		Board().Status = 2
		Pump(400)
		Assert.Equal({"3.30 V", "9.97 mA", "25"}, {Main.VCCMON.Text, Main.BIASMON.Text, Main.TEMPMON.Text})
		Assert.Equal(" 40", Main.IRX.Text)
		Assert.Equal(Color.Red, Main.IRX.ForeColor)
		Assert.True(Main.PWRLED.Visible)
		Assert.False(Main.SDLED.Visible)
		Assert.Empty(Told)
	End Sub

	<Fact>
	Public Sub SupplyAdjustmentIsWrittenOnMouseUp()
		Configure()
		Main.ADJ3V.Value = 40
		Raise(Main.ADJ3V, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
		' The timer stays off between mouse down and mouse up; only mouse up writes the value and
		' restarts it.
		Assert.False(Main.UpdateT.Enabled)
		Raise(Main.ADJ3V, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
		Assert.Equal(40, Board().Memory(&HA0)(2))
		Assert.True(Main.UpdateT.Enabled)
	End Sub

	<Fact>
	Public Sub TxEnableTogglesTheTxDisableLine()
		Configure()
		Main.TXENABLE.PerformClick()
		Assert.Equal("Disabled", Main.TXENABLE.Text)
		' Bit 3 of Lines60 is also what command &H77 reports for the TX LED, so the LED follows
		' the line.
		Assert.Equal(8, Board().Lines60 And 8)
		Assert.True(Main.TXLED.Visible)
		Main.TXENABLE.PerformClick()
		Assert.Equal("Enabled", Main.TXENABLE.Text)
		Assert.Equal(0, Board().Lines60 And 8)
		Assert.False(Main.TXLED.Visible)
	End Sub

	<Fact>
	Public Sub ProgTogglesProgramAndNormal()
		Configure()
		' All lines are set first, so the test can see the first click clear bit 5.
		Board().Lines70 = &HFF
		Main.PROG.PerformClick()
		Assert.Equal("Program", Main.PROG.Text)
		Assert.Equal(0, Board().Lines70 And &H20)
		Assert.False(Main.HFRD25r2.Visible Or Main.ConfigB.Enabled)
		Main.PROG.PerformClick()
		' This click sends &HFF, sets bit 5 and runs Init, which enables ConfigB again.
		Assert.Equal("Normal", Main.PROG.Text)
		Assert.Equal(&H20, Board().Lines70 And &H20)
		Assert.True(Main.ConfigB.Enabled)
		Assert.Empty(Told)
	End Sub

	<Fact>
	Public Sub UcResetIsAcknowledgedAndMonitoringGoesOn()
		Configure()
		Main.uCReset.PerformClick()
		Assert.Empty(Told)
		Assert.True(Main.UpdateT.Enabled)
		Assert.Equal(Color.LightGray, Main.uCReset.BackColor)
	End Sub

	<Fact>
	Public Sub ModeButtonsReadAndWriteTheModeByte()
		Configure()
		Main.ModeR.SetItemChecked(0, False)
		Main.ModeR.SetItemChecked(7, True)
		Main.Button2.PerformClick()
		' Checked items 2, 5 and 7 give 4 + 32 + 128 = 164 = &HA4.
		Assert.Equal(&HA4, Board().Memory(&HA2)(&H80))
		Main.Button3.PerformClick()
		Assert.Equal(&H25, Board().Memory(&HA2)(&H80))
		Assert.Equal({0, 2, 5}, Checked())
		Board().Memory(&HA2)(&H80) = &H81
		Main.Button1.PerformClick()
		' &H81 = 1000 0001b, so Button1 checks only items 0 and 7.
		Assert.Equal({0, 7}, Checked())
		' Button2 and Button3 each show the reset reminder; Button1 shows nothing.
		Assert.Equal(2, Told.Count)
	End Sub

	<Fact>
	Public Sub ReadAndWriteByteThroughEachTable()
		Configure()
		'EEPROM, chosen by Configure: entry 10h is byte 90h
		Main.ByteAdd.Text = "10"
		Main.ByteData.Text = "5A"
		Main.cmdWRByte.PerformClick()
		Assert.Equal(&H5A, Board().Memory(&HA2)(&H90))
		Main.ByteData.Text = "0"
		Main.cmdRDByte.PerformClick()
		Assert.Equal("5A", Main.ByteData.Text)

		Main.MemCom.SelectedIndex = 0
		Main.ByteAdd.Text = "0E"
		Main.cmdRDByte.PerformClick()
		' Hex gives no leading zero, so the byte 01 at &H0E reads "1".
		Assert.Equal("1", Main.ByteData.Text)
		'SRAM runs to 7Fh, as its range says
		Main.ByteAdd.Text = "7F"
		Main.ByteData.Text = "3C"
		Main.cmdWRByte.PerformClick()
		Assert.Equal(&H3C, Board().Memory(&HA2)(&H7F))

		'Registers are read only, between the bank writes
		Main.MemCom.SelectedIndex = 2
		Assert.False(Main.cmdWRByte.Enabled)
		Main.ByteAdd.Text = "0F"
		Main.cmdRDByte.PerformClick()
		Assert.Equal("90", Main.ByteData.Text)
		' The read leaves the bank control byte at &H60 set back to 1.
		Assert.Equal(1, Board().Memory(&HA2)(&H60))

		Main.ByteAdd.Text = "60"
		Main.cmdRDByte.PerformClick()
		' 60h is past the register table's 5Fh limit, so CheckAdd rejects it before any transfer.
		Assert.Equal({"Error: Invalid Address for the selected table"}, Told)

		Main.ByteAdd.Text = "1G"
		' Non-hex characters are dropped, and an entry with none becomes "0", as checkvalue does.
		Assert.Equal("1", Main.ByteAdd.Text)
		Main.ByteAdd.Text = "G"
		Assert.Equal("0", Main.ByteAdd.Text)
	End Sub

	<Fact>
	Public Sub ReadAndWriteTwoBytes()
		Configure()
		Main.Add2Byte.Text = "20"
		Main.Data2ByteH.Text = "12"
		Main.Data2ByteL.Text = "34"
		Main.cmdWrByte2.PerformClick()
		' MemCom is still on the EEPROM table, so entry 20h maps to A0h and A1h.
		Assert.Equal(New Byte() {&H12, &H34}, {Board().Memory(&HA2)(&HA0), Board().Memory(&HA2)(&HA1)})
		Main.Add2Byte.Text = "0"
		Main.cmdRdByte2.PerformClick()
		' Entry 0 reads A2 bytes &H80 and &H81: the mode byte 25 and 0.
		Assert.Equal({"25", "0"}, {Main.Data2ByteH.Text, Main.Data2ByteL.Text})
	End Sub

	<Fact>
	Public Sub MemoryListings()
		Configure()
		Main.RSRAM.PerformClick()
		Assert.Equal(129, Main.ListBox1.Items.Count)
		Assert.EndsWith(" E(14):       1(1)", Main.ListBox1.Items(15))
		Main.REEPROM.PerformClick()
		' The EEPROM listing starts at device address &H80, whose byte is the mode byte &H25 = 37.
		Assert.EndsWith(" 0(0):       25(37)", Main.ListBox1.Items(1))
		Main.RRegisters.PerformClick()
		Assert.Equal(97, Main.ListBox1.Items.Count)
		Assert.StartsWith("R15 ", Main.ListBox1.Items(16))
		' Row 16 is offset &H0F after the header, holding &H90 = 144.
		Assert.EndsWith(" F(15):         90(144)", Main.ListBox1.Items(16))
		Assert.True(Main.UpdateT.Enabled)
	End Sub

	<Fact>
	Public Sub SetValuesWritesTheLookUpTableEntry()
		Configure()
		Dim shown As String = Nothing
		' Runs from Closer's tick while ShowDialog blocks LUTChange's click.
		OnLUTSetting = Sub(dialog)
						   shown = dialog.TIndex.Text & " " & dialog.LUTValue.Text
						   dialog.LUTValue.Text = "3A"
						   dialog.SetLUT.PerformClick()
					   End Sub
		Main.LUTChange.PerformClick()
		Assert.Equal("12 64", shown)
		' 255 - &H3A = &HC5, stored at entry 12 + 88 = 100.
		Assert.Equal(&HC5, Board().Memory(&HA2)(100))
		Pump(400)
		' FormClosed restarted UpdateT, so a later tick shows the new entry.
		Assert.Equal("3A", Main.LUTS.Text)
	End Sub

	<Fact>
	Public Sub DoubleClickOnTheLogoSwitchesTheSupply()
		Start()
		Raise(Main.PictureBox1, "OnDoubleClick", EventArgs.Empty)
		' The first double click switches to USB supply, so Init sends &HFF and bit 4 of Lines70
		' becomes set.
		Assert.Equal(&H10, Board().Lines70 And &H10)
		Raise(Main.PictureBox1, "OnDoubleClick", EventArgs.Empty)
		Assert.Equal(0, Board().Lines70 And &H10)
		Assert.Equal({"Switching to USB Supply", "Switching to External Supply"}, Told)
		' Each Init clears List1 before adding the board, so it holds one entry.
		Assert.Equal(1, Main.List1.Items.Count)
	End Sub

	<Fact>
	Public Sub BoardThatStopsAnsweringStopsMonitoring()
		Configure()
		' With &H6C in neither memory nor readings, transfers to it go unacknowledged and the next
		' tick ends in ReInit.
		Board().Readings.Remove(&H6C)
		Pump(400)
		Assert.Equal({NoAnswer}, Told)
		Assert.False(Main.UpdateT.Enabled Or Main.USBOK.Visible)

		Board().Readings(&H6C) = New Byte() {0, &HFA, 0, &HC8}
		Main.InitPCB.PerformClick()
		Main.List1.SelectedIndex = 0
		Main.ConfigB.PerformClick()
		' With status bit 1 clear, the next tick again ends in the no-answer message and leaves
		' the timer stopped.
		Board().Status = 4
		Pump(400)
		Assert.Equal({NoAnswer, NoAnswer}, Told)
		Assert.False(Main.UpdateT.Enabled)
	End Sub

End Class
