Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports Microsoft.Win32.SafeHandles
Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents _Picture2_1 As System.Windows.Forms.PictureBox
	Friend WithEvents Frame1 As System.Windows.Forms.Panel
	Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
	Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
	Friend WithEvents USBOK As System.Windows.Forms.PictureBox
	Friend WithEvents List1 As System.Windows.Forms.ListBox
	Friend WithEvents ConfigB As System.Windows.Forms.Button
	Friend WithEvents InitPCB As System.Windows.Forms.Button
    Friend WithEvents _Picture6_4 As System.Windows.Forms.PictureBox
	Friend WithEvents Label43 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents UpdateT As System.Windows.Forms.Timer
    Friend WithEvents _Picture6_1 As System.Windows.Forms.PictureBox
	Friend WithEvents TXENABLE As System.Windows.Forms.Button
	Friend WithEvents PWRLED As System.Windows.Forms.PictureBox
	Friend WithEvents _Picture6_3 As System.Windows.Forms.PictureBox
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents Label33 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
	Friend WithEvents SDLED As System.Windows.Forms.PictureBox
	Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents HFRD25r2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Resistance As System.Windows.Forms.ComboBox
    Friend WithEvents LUTS As System.Windows.Forms.TextBox
    Friend WithEvents LUTChange As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents MemCom As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ByteData As System.Windows.Forms.TextBox
    Friend WithEvents ByteAdd As System.Windows.Forms.TextBox
    Friend WithEvents cmdRDByte As System.Windows.Forms.Button
    Friend WithEvents cmdWRByte As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Add2Byte As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Data2ByteH As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmdWrByte2 As System.Windows.Forms.Button
    Friend WithEvents cmdRdByte2 As System.Windows.Forms.Button
    Friend WithEvents Data2ByteL As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ADDSpace As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents RD25R2Units As System.Windows.Forms.ComboBox
    Friend WithEvents IMD2MON As System.Windows.Forms.TextBox
    Friend WithEvents IMD1MON As System.Windows.Forms.TextBox
    Friend WithEvents BIASMON As System.Windows.Forms.TextBox
    Friend WithEvents VCCMON As System.Windows.Forms.TextBox
    Friend WithEvents TEMPMON As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TIndex As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CalTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RRegisters As System.Windows.Forms.Button
    Friend WithEvents REEPROM As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents RSRAM As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents uCReset As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents VRX As System.Windows.Forms.TextBox
    Friend WithEvents IRX As System.Windows.Forms.TextBox
    Friend WithEvents ADJ3V As System.Windows.Forms.NumericUpDown
    Friend WithEvents VTX As System.Windows.Forms.TextBox
    Friend WithEvents ITX As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents ModeR As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PROG As System.Windows.Forms.Button
    Friend WithEvents TXLED As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents USBSupply As System.Windows.Forms.CheckBox
    Friend WithEvents chkUseControlTransfersOnly As System.Windows.Forms.CheckBox

#End Region

    Private Shared m_vb6FormDefInstance As frmMain
    Private Shared m_InitializingDefInstance As Boolean

    'Handles and paths
    Dim DeviceNotificationHandle As IntPtr
    Dim ExclusiveAccess As Boolean
    Dim HIDHandle As Integer
    Dim HIDUsage As String
    Dim MyDeviceDetected As Boolean
    Dim MyDevicePathName As String
    Dim MyHID As New Hid
    Dim ReadHandle As Integer
    Dim WriteHandle As Integer

    Dim ConnK As Boolean
    Dim Fadd As Byte
    Dim Ladd As Byte
    Dim HexAdd As Byte
    Dim HexData As Byte
    Dim MyDeviceManagement As New DeviceManagement

    Friend frmMy As frmMain 'Global frm variable

End Class
