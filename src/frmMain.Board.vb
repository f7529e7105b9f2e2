Option Strict Off
Option Explicit On

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

	'Input report: ReadData(0) is the report ID, ReadData(1) to ReadData(8) the data
	Dim ReadData(8) As Byte
	Dim PWRTIMER As Boolean
	Dim VRANGEFLAG As Boolean

	''' <summary>
	''' Opens three handles on the one device path, used as the HID, read and write handles by
	''' ReadPIC, WriteToPIC and ReInit; the result is also left in MyDeviceDetected.
	''' </summary>
	Function FindTheHid() As Boolean
		Try
			MyDeviceDetected = MyDeviceManagement.FindDevice(MyDevicePathName)
			If MyDeviceDetected Then
				HIDHandle = MyHID.OpenHandle(MyDevicePathName)
				ReadHandle = MyHID.OpenHandle(MyDevicePathName)
				WriteHandle = MyHID.OpenHandle(MyDevicePathName)
			End If
			USBOK.Visible = MyDeviceDetected

		Catch ex As Exception

			HandleException(Me.Name, ex)

		End Try
		FindTheHid = MyDeviceDetected
	End Function

	''' <summary>
	''' Each report is nine bytes: report ID 0, then the eight command bytes; callers end a sequence
	''' with 2 and then check ReadData(1) for &amp;HDD.
	''' </summary>
	Sub WriteToPIC(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte, ByVal b4 As Byte, ByVal b5 As Byte, ByVal b6 As Byte, ByVal b7 As Byte, ByVal b8 As Byte)
		MyHID.WriteOutputReport(WriteHandle, New Byte() {0, b1, b2, b3, b4, b5, b6, b7, b8})
	End Sub

	Sub ReadPIC()
		Dim Success As Boolean
		Dim ReadInputReport As New ReadInputReportDelegate(AddressOf MyHID.ReadInputReport)

		' A report that doesn't come leaves ReadData empty, which no caller takes for an acknowledgement.
		ReDim ReadData(8)
		' Success is not passed back, so callers judge only by ReadData(1).
		ReadInputReport(ReadHandle, HIDHandle, WriteHandle, MyDeviceDetected, ReadData, Success)
	End Sub

	''' <summary>
	''' Closing all handles and clearing MyDeviceDetected makes the next Init or button press search
	''' for the board again.
	''' </summary>
	Sub ReInit()
		UpdateT.Enabled = False
		MyHID.CloseHandle(HIDHandle)
		MyHID.CloseHandle(ReadHandle)
		MyHID.CloseHandle(WriteHandle)
		MyDeviceDetected = False
		USBOK.Visible = False
		MsgBox("The board did not answer. Check it and press Initialize/Test Communication.")
	End Sub

	''' <summary>
	''' Any reported error stops UpdateT, so a failing tick isn't repeated; ConfigB_Click or
	''' LUTSetting's FormClosed starts it again.
	''' </summary>
	Sub HandleException(ByVal moduleName As String, ByVal ex As Exception)
		UpdateT.Enabled = False
		MsgBox(ex.Message, MsgBoxStyle.Critical, "Error in " & moduleName)
	End Sub

	Private Sub Init()
		Dim Supply As Byte
		Try
			UpdateT.Enabled = False
			List1.Items.Clear()

			If Not MyDeviceDetected Then MyDeviceDetected = FindTheHid()
			If Not MyDeviceDetected Then
				MsgBox("No board was found on the USB.")
				Exit Sub
			End If

			' Supply stays 0 unless USB supply is checked; with &H10 as the mask, only bit 4 of
			' those lines follows it.
			If USBSupply.CheckState = System.Windows.Forms.CheckState.Checked Then Supply = &HFF
			WriteToPIC(&H70, &H10, Supply, 0, 0, 0, 0, 2)
			ReadPIC()
			If ReadData(1) <> &HDD Then
				ReInit()
				Exit Sub
			End If

			'The HFRD-25.2's controller answers at &HA2
			WriteToPIC(&H20, &H24, &HA2, &H21, 0, 0, 0, 2)
			ReadPIC()
			' With no acknowledgement the list stays empty, and ConfigB_Click then asks for a
			' selection.
			If ReadData(1) = &HDD Then List1.Items.Add("HFRD-25.2")

			List1.Enabled = True
			ConfigB.Enabled = True
			UpdateEVKits()

		Catch ex As Exception

			HandleException(Me.Name, ex)

		End Try
	End Sub

	Private Sub UpdateEVKits()
		WriteToPIC(&H77, 0, 0, 0, 0, 0, 0, 0)
		ReadPIC()
		' Status bits 1, 2 and 3 drive the PWR, SD and TX LEDs: 06h shows PWR and SD and hides TX.
		PWRLED.Visible = (ReadData(1) And &H2) = &H2
		SDLED.Visible = (ReadData(1) And &H4) = &H4
		TXLED.Visible = (ReadData(1) And &H8) = &H8
	End Sub

	Private Sub InitPCB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitPCB.Click
		Init()
	End Sub

	Private Sub ConfigB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigB.Click
		If List1.SelectedIndex < 0 Then
			MsgBox("Highlight a board in the list, then press Configure.")
			Exit Sub
		End If

		HFRD25r2Init()
		InitSupplyMon()
		TXENABLE.Enabled = True
		PROG.Enabled = True
		uCReset.Enabled = True
		' The timer starts last, after the board and supply monitors are set up.
		UpdateT.Enabled = True
	End Sub

	''' <summary>
	''' PWRCHECK runs on every tick; the board reads run only while a device is held.
	''' </summary>
	Private Sub UpdateT_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateT.Tick
		PWRCHECK()
		If MyDeviceDetected Then
			uCUpdate()
			UpdateEVKits()
		End If
	End Sub

End Class
