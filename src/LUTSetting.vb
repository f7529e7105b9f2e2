Option Strict Off
Option Explicit On
'The Instant-On look-up table entry for the controller's current temperature index
Friend Class LUTSetting
	Inherits System.Windows.Forms.Form
	Friend WithEvents TIndex As New System.Windows.Forms.TextBox
	Friend WithEvents LUTValue As New System.Windows.Forms.TextBox
	Friend WithEvents SetLUT As New System.Windows.Forms.Button
	''' <summary>
	''' Temperature index read on Load and reused by SetLUT_Click, so the write goes to the entry
	''' that was shown.
	''' </summary>
	Dim TI As Byte

	Public Sub New()
		MyBase.New()
		Me.Name = "LUTSetting"
		Me.Text = "Look-Up Table Setting"
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.ClientSize = New System.Drawing.Size(210, 100)
		Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Temperature Index", .Location = New System.Drawing.Point(10, 13), .AutoSize = True})
		Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Table Value (Hex)", .Location = New System.Drawing.Point(10, 41), .AutoSize = True})
		Me.TIndex.Location = New System.Drawing.Point(130, 10)
		Me.TIndex.Size = New System.Drawing.Size(60, 20)
		Me.TIndex.ReadOnly = True
		Me.LUTValue.Location = New System.Drawing.Point(130, 38)
		Me.LUTValue.Size = New System.Drawing.Size(60, 20)
		' Two characters and upper case keep an entry to one hex byte; text that isn't hex makes
		' CInt throw in SetLUT_Click, and its Catch reports it.
		Me.LUTValue.MaxLength = 2
		Me.LUTValue.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.SetLUT.Location = New System.Drawing.Point(70, 68)
		Me.SetLUT.Text = "Set"
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TIndex, Me.LUTValue, Me.SetLUT})
		Me.AcceptButton = Me.SetLUT
	End Sub

	Private Sub LUTSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		'The temperature index is the last byte of the monitor block, at &H18
		TI = frmMain.Readbyte(&HA2, &H18)
		TIndex.Text = CStr(TI)
		' The entry address is TI + 88 and values are stored inverted: with TI = 12 the entry is
		' at 100 (&H64), and a stored &H9B shows as Hex(255 - 155) = "64".
		LUTValue.Text = Hex(255 - frmMain.Readbyte(&HA2, TI + 88))
	End Sub

	Private Sub SetLUT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetLUT.Click
		Try
			'Stored inverted, as uCUpdate shows it
			frmMain.Writebyte(&HA2, TI + 88, 255 - CInt("&h" & LUTValue.Text))
			' Close is reached only after the write returns; on an exception the dialog stays open
			' and HandleException stops UpdateT.
			Me.Close()

		Catch ex As Exception

			frmMain.HandleException(Me.Name, ex)

		End Try
	End Sub

	Private Sub LUTSetting_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
		' Runs however the dialog closes, restarting the monitor timer that LUTChange_Click
		' stopped before showing it.
		frmMain.UpdateT.Enabled = True
	End Sub

End Class
