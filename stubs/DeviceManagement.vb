' Stand-in for the USB device-management class, outside code that can't be had here: it finds
' the evaluation board's device path. The board here is the stand-in StandInBoard, whose file
' the setting GEPON_BOARD names; with no such file there is no board on the USB.
Option Strict Off
Option Explicit On
Friend Class DeviceManagement

	Function FindDevice(ByRef devicePathName As String) As Boolean
		devicePathName = Environment.GetEnvironmentVariable("GEPON_BOARD")
		FindDevice = devicePathName <> "" AndAlso System.IO.File.Exists(devicePathName)
	End Function

End Class
