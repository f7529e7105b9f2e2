' Stand-in for the USB HID class, outside code that can't be had here: it opens the board that
' DeviceManagement found and carries one 9-byte report each way between the program and the
' stand-in board (StandInBoard).
Option Strict Off
Option Explicit On
Friend Class Hid
	Private OpenBoards As New Dictionary(Of Integer, StandInBoard)
	Private LastHandle As Integer

	Function OpenHandle(ByVal devicePathName As String) As Integer
		LastHandle = LastHandle + 1
		OpenBoards(LastHandle) = StandInBoard.Plugged(devicePathName)
		OpenHandle = LastHandle
	End Function

	Sub CloseHandle(ByVal handle As Integer)
		OpenBoards.Remove(handle)
	End Sub

	Sub WriteOutputReport(ByVal writeHandle As Integer, ByVal report() As Byte)
		If OpenBoards.ContainsKey(writeHandle) Then OpenBoards(writeHandle).Run(report)
	End Sub

	' The shape of frmMain's ReadInputReportDelegate.
	Sub ReadInputReport(ByVal readHandle As Integer, ByVal hidHandle As Integer, ByVal writeHandle As Integer, ByRef myDeviceDetected As Boolean, ByRef readBuffer() As Byte, ByRef success As Boolean)
		success = OpenBoards.ContainsKey(readHandle) AndAlso OpenBoards(readHandle).Reply(readBuffer)
	End Sub

End Class
