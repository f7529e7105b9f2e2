Option Strict Off
Option Explicit On
Module modConversions

	'Bits of Value, bit 0 first: 8 of them up to 255, 16 above
	Function dectobinary(ByVal Value As Integer) As Integer()
		Dim Bits() As Integer
		Dim i As Integer

		If Value > 255 Then
			ReDim Bits(15)
		Else
			ReDim Bits(7)
		End If
		For i = 0 To UBound(Bits)
			Bits(i) = (Value >> i) And 1
		Next i
		dectobinary = Bits
	End Function

	Function binarytodec(ByVal Bits() As Integer) As Byte
		Dim Sum As Integer
		Dim i As Integer

		For i = 0 To UBound(Bits)
			Sum = Sum + Bits(i) * 2 ^ i
		Next i
		binarytodec = Sum
	End Function

	'The converters' high byte carries two bits
	Function CutTo2(ByVal Bits() As Integer) As Byte
		CutTo2 = Bits(0) + 2 * Bits(1)
	End Function

	Function MonToDec(ByVal High As Integer, ByVal Low As Integer) As Integer
		MonToDec = High * 256 + Low
	End Function

	Function MonToDec2(ByVal High As Integer, ByVal Low As Integer) As Integer
		MonToDec2 = MonToDec(High, Low)
	End Function

	'The hex digits of Text, "0" when it holds none
	Function checkvalue(ByVal Text As String) As String
		Dim c As Char

		checkvalue = ""
		For Each c In Text
			If Uri.IsHexDigit(c) Then checkvalue = checkvalue & c
		Next c
		If checkvalue = "" Then checkvalue = "0"
	End Function

End Module
