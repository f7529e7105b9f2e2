' Stand-in for the USB evaluation board, a device that can't be had here. It runs the command
' bytes of each output report in order and queues its reply reports; it keeps the bytes of its
' memory devices (A0, A2), answers a read of a converter (6C, 6E) with its readings, leaves an
' address that isn't on its bus unanswered, and keeps the lines set by commands 60 and 70.
' It is read from its plain-text file (see board.txt) when first plugged, and keeps its state
' while the program runs, as a board does when the program closes and opens it again.
Option Strict Off
Option Explicit On
Friend Class StandInBoard
	Private Shared Boards As New Dictionary(Of String, StandInBoard)

	Friend Memory As New Dictionary(Of Byte, Byte())
	Friend Readings As New Dictionary(Of Byte, Byte())
	Friend Status As Byte
	Friend Lines60 As Byte
	Friend Lines70 As Byte

	Private Replies As New Queue(Of Byte())
	Private AllAnswered As Boolean = True
	Private ExpectAddress As Boolean
	Private ExpectPointer As Boolean
	Private Device As Byte
	Private Pointer As Byte
	Private ReadingIndex As Integer

	Shared Function Plugged(ByVal pathName As String) As StandInBoard
		If Not Boards.ContainsKey(pathName) Then Boards(pathName) = New StandInBoard(pathName)
		Plugged = Boards(pathName)
	End Function

	Private Sub New(ByVal pathName As String)
		For Each line As String In System.IO.File.ReadAllLines(pathName)
			Dim words() As String = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
			If words.Length < 2 OrElse words(0).StartsWith("#") Then Continue For
			Dim values() As Byte = words.Skip(1).Select(Function(word) CByte("&H" & word)).ToArray()
			Select Case words(0)
				Case "status"
					Status = values(0)
				Case "readings"
					Readings(values(0)) = values.Skip(1).ToArray()
				Case "memory"
					If Not Memory.ContainsKey(values(0)) Then Memory(values(0)) = New Byte(255) {}
					Array.Copy(values, 2, Memory(values(0)), values(1), values.Length - 2)
			End Select
		Next
	End Sub

	Sub Run(ByVal report() As Byte)
		Dim i As Integer = 1
		While i < report.Length
			Select Case report(i)
				Case &H2
					Replies.Enqueue(New Byte() {0, If(AllAnswered, &HDD, 0), 0, 0, 0, 0, 0, 0, 0})
					AllAnswered = True
				Case &H20
					ExpectAddress = True
				Case &H24
					i = i + 1
					WriteByte(Arg(report, i))
				Case &H27
					For k As Integer = 1 To Arg(report, i + 1)
						WriteByte(Arg(report, i + 1 + k))
					Next
					i = i + 1 + Arg(report, i + 1)
				Case &H25
					Read(1)
				Case &H26
					i = i + 1
					Read(Arg(report, i))
				Case &H28, &H2D
					Read(8)
				Case &H60
					Lines60 = (Lines60 And Not Arg(report, i + 1)) Or (Arg(report, i + 2) And Arg(report, i + 1))
					i = i + 2
				Case &H64
					i = i + 1
				Case &H70
					Lines70 = (Lines70 And Not Arg(report, i + 1)) Or (Arg(report, i + 2) And Arg(report, i + 1))
					i = i + 2
				Case &H77
					Replies.Enqueue(New Byte() {0, (Status And &H6) Or (Lines60 And &H8), 0, 0, 0, 0, 0, 0, 0})
			End Select
			i = i + 1
		End While
	End Sub

	Function Reply(ByRef readBuffer() As Byte) As Boolean
		If Replies.Count = 0 Then Return False
		readBuffer = Replies.Dequeue()
		Reply = True
	End Function

	Private Function Arg(ByVal report() As Byte, ByVal i As Integer) As Byte
		If i < report.Length Then Return report(i)
		Return 0
	End Function

	' The first byte after a START addresses a device (low bit 1 = read); on a memory device the
	' next byte written sets its pointer and each byte after it is stored.
	Private Sub WriteByte(ByVal value As Byte)
		If ExpectAddress Then
			ExpectAddress = False
			ExpectPointer = True
			Device = value And &HFE
			ReadingIndex = 0
			If Not Memory.ContainsKey(Device) AndAlso Not Readings.ContainsKey(Device) Then AllAnswered = False
		ElseIf Memory.ContainsKey(Device) Then
			If ExpectPointer Then
				Pointer = value
				ExpectPointer = False
			Else
				Memory(Device)(Pointer) = value
				Pointer = (Pointer + 1) And &HFF
			End If
		End If
	End Sub

	' A device that doesn't answer leaves the bus high: its bytes read FF.
	Private Sub Read(ByVal count As Integer)
		Dim report(8) As Byte
		For k As Integer = 1 To Math.Min(count, 8)
			report(k) = &HFF
			If Memory.ContainsKey(Device) Then
				report(k) = Memory(Device)(Pointer)
				Pointer = (Pointer + 1) And &HFF
			ElseIf Readings.ContainsKey(Device) Then
				report(k) = Readings(Device)(ReadingIndex Mod Readings(Device).Length)
				ReadingIndex = ReadingIndex + 1
			End If
		Next
		Replies.Enqueue(report)
	End Sub

End Class
