Option Strict Off
Option Explicit On

Partial Friend Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.chkUseControlTransfersOnly = New System.Windows.Forms.CheckBox
		Me._Picture2_1 = New System.Windows.Forms.PictureBox
		Me.Frame1 = New System.Windows.Forms.Panel
		Me.GroupBox9 = New System.Windows.Forms.GroupBox
		Me.VRX = New System.Windows.Forms.TextBox
		Me.IRX = New System.Windows.Forms.TextBox
		Me.ADJ3V = New System.Windows.Forms.NumericUpDown
		Me.VTX = New System.Windows.Forms.TextBox
		Me.ITX = New System.Windows.Forms.TextBox
		Me.Label73 = New System.Windows.Forms.Label
		Me.Label72 = New System.Windows.Forms.Label
		Me.Label67 = New System.Windows.Forms.Label
		Me.Label66 = New System.Windows.Forms.Label
		Me.Label61 = New System.Windows.Forms.Label
		Me.Label60 = New System.Windows.Forms.Label
		Me.Label64 = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.REEPROM = New System.Windows.Forms.Button
		Me.RRegisters = New System.Windows.Forms.Button
		Me.ListBox1 = New System.Windows.Forms.ListBox
		Me.RSRAM = New System.Windows.Forms.Button
		Me.Frame6 = New System.Windows.Forms.GroupBox
		Me.USBOK = New System.Windows.Forms.PictureBox
		Me.List1 = New System.Windows.Forms.ListBox
		Me.ConfigB = New System.Windows.Forms.Button
		Me.InitPCB = New System.Windows.Forms.Button
		Me._Picture6_4 = New System.Windows.Forms.PictureBox
		Me.Label43 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Frame5 = New System.Windows.Forms.GroupBox
		Me.TXLED = New System.Windows.Forms.PictureBox
		Me.PROG = New System.Windows.Forms.Button
		Me.SDLED = New System.Windows.Forms.PictureBox
		Me.uCReset = New System.Windows.Forms.Button
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me._Picture6_1 = New System.Windows.Forms.PictureBox
		Me.TXENABLE = New System.Windows.Forms.Button
		Me.PWRLED = New System.Windows.Forms.PictureBox
		Me._Picture6_3 = New System.Windows.Forms.PictureBox
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.HFRD25r2 = New System.Windows.Forms.GroupBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.Button1 = New System.Windows.Forms.Button
		Me.Button3 = New System.Windows.Forms.Button
		Me.Button2 = New System.Windows.Forms.Button
		Me.ModeR = New System.Windows.Forms.CheckedListBox
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.TIndex = New System.Windows.Forms.TextBox
		Me.CalTemp = New System.Windows.Forms.TextBox
		Me.Resistance = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.LUTS = New System.Windows.Forms.TextBox
		Me.LUTChange = New System.Windows.Forms.Button
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.GroupBox10 = New System.Windows.Forms.GroupBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.MemCom = New System.Windows.Forms.ComboBox
		Me.GroupBox11 = New System.Windows.Forms.GroupBox
		Me.ByteData = New System.Windows.Forms.TextBox
		Me.ByteAdd = New System.Windows.Forms.TextBox
		Me.cmdRDByte = New System.Windows.Forms.Button
		Me.cmdWRByte = New System.Windows.Forms.Button
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.GroupBox12 = New System.Windows.Forms.GroupBox
		Me.Add2Byte = New System.Windows.Forms.TextBox
		Me.Label35 = New System.Windows.Forms.Label
		Me.Data2ByteH = New System.Windows.Forms.TextBox
		Me.Label36 = New System.Windows.Forms.Label
		Me.cmdWrByte2 = New System.Windows.Forms.Button
		Me.cmdRdByte2 = New System.Windows.Forms.Button
		Me.Data2ByteL = New System.Windows.Forms.TextBox
		Me.Label37 = New System.Windows.Forms.Label
		Me.ADDSpace = New System.Windows.Forms.TextBox
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.GroupBox13 = New System.Windows.Forms.GroupBox
		Me.RD25R2Units = New System.Windows.Forms.ComboBox
		Me.IMD2MON = New System.Windows.Forms.TextBox
		Me.IMD1MON = New System.Windows.Forms.TextBox
		Me.BIASMON = New System.Windows.Forms.TextBox
		Me.VCCMON = New System.Windows.Forms.TextBox
		Me.TEMPMON = New System.Windows.Forms.TextBox
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label42 = New System.Windows.Forms.Label
		Me.Label44 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.UpdateT = New System.Windows.Forms.Timer(Me.components)
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.USBSupply = New System.Windows.Forms.CheckBox
		CType(Me._Picture2_1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame1.SuspendLayout()
		Me.GroupBox9.SuspendLayout()
		CType(Me.ADJ3V, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.Frame6.SuspendLayout()
		CType(Me.USBOK, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Picture6_4, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Frame5.SuspendLayout()
		CType(Me.TXLED, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.SDLED, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Picture6_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PWRLED, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._Picture6_3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.HFRD25r2.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox10.SuspendLayout()
		Me.GroupBox11.SuspendLayout()
		Me.GroupBox12.SuspendLayout()
		Me.GroupBox13.SuspendLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'chkUseControlTransfersOnly
		'
		Me.chkUseControlTransfersOnly.Location = New System.Drawing.Point(398, 39)
		Me.chkUseControlTransfersOnly.Name = "chkUseControlTransfersOnly"
		Me.chkUseControlTransfersOnly.Size = New System.Drawing.Size(200, 24)
		Me.chkUseControlTransfersOnly.TabIndex = 2
		Me.chkUseControlTransfersOnly.Text = "Use ControlTransfers Only"
		Me.chkUseControlTransfersOnly.Visible = False
		'
		'_Picture2_1
		'
		Me._Picture2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Picture2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Picture2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Picture2_1.Image = CType(resources.GetObject("_Picture2_1.Image"), System.Drawing.Image)
		Me._Picture2_1.Location = New System.Drawing.Point(460, 12)
		Me._Picture2_1.Name = "_Picture2_1"
		Me._Picture2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture2_1.Size = New System.Drawing.Size(249, 49)
		Me._Picture2_1.TabIndex = 164
		Me._Picture2_1.TabStop = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame1.Controls.Add(Me.GroupBox9)
		Me.Frame1.Controls.Add(Me.GroupBox1)
		Me.Frame1.Controls.Add(Me.Frame6)
		Me.Frame1.Controls.Add(Me.Frame5)
		Me.Frame1.Controls.Add(Me.HFRD25r2)
		Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(12, 69)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(697, 466)
		Me.Frame1.TabIndex = 166
		Me.Frame1.Text = "Frame1"
		'
		'GroupBox9
		'
		Me.GroupBox9.Controls.Add(Me.VRX)
		Me.GroupBox9.Controls.Add(Me.IRX)
		Me.GroupBox9.Controls.Add(Me.ADJ3V)
		Me.GroupBox9.Controls.Add(Me.VTX)
		Me.GroupBox9.Controls.Add(Me.ITX)
		Me.GroupBox9.Controls.Add(Me.Label73)
		Me.GroupBox9.Controls.Add(Me.Label72)
		Me.GroupBox9.Controls.Add(Me.Label67)
		Me.GroupBox9.Controls.Add(Me.Label66)
		Me.GroupBox9.Controls.Add(Me.Label61)
		Me.GroupBox9.Controls.Add(Me.Label60)
		Me.GroupBox9.Controls.Add(Me.Label64)
		Me.GroupBox9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox9.ForeColor = System.Drawing.SystemColors.MenuHighlight
		Me.GroupBox9.Location = New System.Drawing.Point(8, 188)
		Me.GroupBox9.Name = "GroupBox9"
		Me.GroupBox9.Size = New System.Drawing.Size(321, 92)
		Me.GroupBox9.TabIndex = 344
		Me.GroupBox9.TabStop = False
		Me.GroupBox9.Text = "Supply Monitoring/Adjustments"
		'
		'VRX
		'
		Me.VRX.AcceptsReturn = True
		Me.VRX.BackColor = System.Drawing.SystemColors.Window
		Me.VRX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VRX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VRX.Location = New System.Drawing.Point(122, 37)
		Me.VRX.MaxLength = 0
		Me.VRX.Name = "VRX"
		Me.VRX.ReadOnly = True
		Me.VRX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VRX.Size = New System.Drawing.Size(49, 20)
		Me.VRX.TabIndex = 385
		Me.VRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'IRX
		'
		Me.IRX.AcceptsReturn = True
		Me.IRX.BackColor = System.Drawing.SystemColors.Window
		Me.IRX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IRX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IRX.Location = New System.Drawing.Point(206, 37)
		Me.IRX.MaxLength = 0
		Me.IRX.Name = "IRX"
		Me.IRX.ReadOnly = True
		Me.IRX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IRX.Size = New System.Drawing.Size(53, 20)
		Me.IRX.TabIndex = 384
		Me.IRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ADJ3V
		'
		Me.ADJ3V.BackColor = System.Drawing.SystemColors.Window
		Me.ADJ3V.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ADJ3V.Location = New System.Drawing.Point(176, 63)
		Me.ADJ3V.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
		Me.ADJ3V.Name = "ADJ3V"
		Me.ADJ3V.ReadOnly = True
		Me.ADJ3V.Size = New System.Drawing.Size(51, 20)
		Me.ADJ3V.TabIndex = 383
		Me.ADJ3V.TabStop = False
		Me.ADJ3V.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.ADJ3V.Value = New Decimal(New Integer() {25, 0, 0, 0})
		'
		'VTX
		'
		Me.VTX.AcceptsReturn = True
		Me.VTX.BackColor = System.Drawing.SystemColors.Window
		Me.VTX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VTX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VTX.Location = New System.Drawing.Point(122, 16)
		Me.VTX.MaxLength = 0
		Me.VTX.Name = "VTX"
		Me.VTX.ReadOnly = True
		Me.VTX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VTX.Size = New System.Drawing.Size(49, 20)
		Me.VTX.TabIndex = 382
		Me.VTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ITX
		'
		Me.ITX.AcceptsReturn = True
		Me.ITX.BackColor = System.Drawing.SystemColors.Window
		Me.ITX.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ITX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ITX.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ITX.Location = New System.Drawing.Point(206, 15)
		Me.ITX.MaxLength = 0
		Me.ITX.Name = "ITX"
		Me.ITX.ReadOnly = True
		Me.ITX.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ITX.Size = New System.Drawing.Size(53, 20)
		Me.ITX.TabIndex = 381
		Me.ITX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label73
		'
		Me.Label73.BackColor = System.Drawing.Color.Transparent
		Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label73.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label73.Location = New System.Drawing.Point(255, 39)
		Me.Label73.Name = "Label73"
		Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label73.Size = New System.Drawing.Size(31, 15)
		Me.Label73.TabIndex = 389
		Me.Label73.Text = "mA"
		Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label72
		'
		Me.Label72.BackColor = System.Drawing.Color.Transparent
		Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label72.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label72.Location = New System.Drawing.Point(256, 20)
		Me.Label72.Name = "Label72"
		Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label72.Size = New System.Drawing.Size(31, 19)
		Me.Label72.TabIndex = 388
		Me.Label72.Text = "mA"
		Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label67
		'
		Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label67.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label67.Location = New System.Drawing.Point(174, 42)
		Me.Label67.Name = "Label67"
		Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label67.Size = New System.Drawing.Size(11, 12)
		Me.Label67.TabIndex = 387
		Me.Label67.Text = "V"
		Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label66
		'
		Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label66.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label66.Location = New System.Drawing.Point(175, 20)
		Me.Label66.Name = "Label66"
		Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label66.Size = New System.Drawing.Size(10, 14)
		Me.Label66.TabIndex = 386
		Me.Label66.Text = "V"
		Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label61
		'
		Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label61.Location = New System.Drawing.Point(26, 42)
		Me.Label61.Name = "Label61"
		Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label61.Size = New System.Drawing.Size(83, 19)
		Me.Label61.TabIndex = 372
		Me.Label61.Text = "Digital RX "
		Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label60
		'
		Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label60.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label60.Location = New System.Drawing.Point(8, 18)
		Me.Label60.Name = "Label60"
		Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label60.Size = New System.Drawing.Size(113, 17)
		Me.Label60.TabIndex = 371
		Me.Label60.Text = "Digital Burst TX"
		Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label64
		'
		Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label64.Location = New System.Drawing.Point(64, 58)
		Me.Label64.Name = "Label64"
		Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label64.Size = New System.Drawing.Size(111, 28)
		Me.Label64.TabIndex = 375
		Me.Label64.Text = "Voltage Adjustment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Digital (0 to 255)"
		Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.REEPROM)
		Me.GroupBox1.Controls.Add(Me.RRegisters)
		Me.GroupBox1.Controls.Add(Me.ListBox1)
		Me.GroupBox1.Controls.Add(Me.RSRAM)
		Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(8, 285)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(321, 178)
		Me.GroupBox1.TabIndex = 282
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Read Memory Locations"
		Me.GroupBox1.Visible = False
		'
		'REEPROM
		'
		Me.REEPROM.BackColor = System.Drawing.Color.LightGray
		Me.REEPROM.Location = New System.Drawing.Point(6, 83)
		Me.REEPROM.Name = "REEPROM"
		Me.REEPROM.Size = New System.Drawing.Size(75, 23)
		Me.REEPROM.TabIndex = 174
		Me.REEPROM.Text = "EEPROM"
		Me.REEPROM.UseVisualStyleBackColor = False
		'
		'RRegisters
		'
		Me.RRegisters.BackColor = System.Drawing.Color.LightGray
		Me.RRegisters.Location = New System.Drawing.Point(6, 57)
		Me.RRegisters.Name = "RRegisters"
		Me.RRegisters.Size = New System.Drawing.Size(75, 23)
		Me.RRegisters.TabIndex = 175
		Me.RRegisters.Text = "REGISTERS"
		Me.RRegisters.UseVisualStyleBackColor = False
		'
		'ListBox1
		'
		Me.ListBox1.FormattingEnabled = True
		Me.ListBox1.ItemHeight = 14
		Me.ListBox1.Location = New System.Drawing.Point(87, 25)
		Me.ListBox1.Name = "ListBox1"
		Me.ListBox1.Size = New System.Drawing.Size(225, 144)
		Me.ListBox1.TabIndex = 173
		'
		'RSRAM
		'
		Me.RSRAM.BackColor = System.Drawing.Color.LightGray
		Me.RSRAM.Location = New System.Drawing.Point(6, 29)
		Me.RSRAM.Name = "RSRAM"
		Me.RSRAM.Size = New System.Drawing.Size(75, 22)
		Me.RSRAM.TabIndex = 172
		Me.RSRAM.Text = "SRAM"
		Me.RSRAM.UseVisualStyleBackColor = False
		'
		'Frame6
		'
		Me.Frame6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame6.Controls.Add(Me.USBOK)
		Me.Frame6.Controls.Add(Me.List1)
		Me.Frame6.Controls.Add(Me.ConfigB)
		Me.Frame6.Controls.Add(Me.InitPCB)
		Me.Frame6.Controls.Add(Me._Picture6_4)
		Me.Frame6.Controls.Add(Me.Label43)
		Me.Frame6.Controls.Add(Me.Label29)
		Me.Frame6.Controls.Add(Me.Label10)
		Me.Frame6.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame6.ForeColor = System.Drawing.SystemColors.InactiveCaption
		Me.Frame6.Location = New System.Drawing.Point(8, 3)
		Me.Frame6.Name = "Frame6"
		Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame6.Size = New System.Drawing.Size(321, 112)
		Me.Frame6.TabIndex = 167
		Me.Frame6.TabStop = False
		Me.Frame6.Text = "Test Communications"
		'
		'USBOK
		'
		Me.USBOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.USBOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.USBOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.USBOK.ForeColor = System.Drawing.SystemColors.WindowText
		Me.USBOK.Image = CType(resources.GetObject("USBOK.Image"), System.Drawing.Image)
		Me.USBOK.Location = New System.Drawing.Point(192, 24)
		Me.USBOK.Name = "USBOK"
		Me.USBOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.USBOK.Size = New System.Drawing.Size(25, 25)
		Me.USBOK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.USBOK.TabIndex = 212
		Me.USBOK.TabStop = False
		Me.USBOK.Visible = False
		'
		'List1
		'
		Me.List1.BackColor = System.Drawing.SystemColors.Window
		Me.List1.Cursor = System.Windows.Forms.Cursors.Default
		Me.List1.Enabled = False
		Me.List1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List1.FormattingEnabled = True
		Me.List1.ItemHeight = 14
		Me.List1.Location = New System.Drawing.Point(8, 60)
		Me.List1.Name = "List1"
		Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List1.Size = New System.Drawing.Size(209, 46)
		Me.List1.TabIndex = 170
		'
		'ConfigB
		'
		Me.ConfigB.BackColor = System.Drawing.Color.LightGray
		Me.ConfigB.Cursor = System.Windows.Forms.Cursors.Default
		Me.ConfigB.Enabled = False
		Me.ConfigB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ConfigB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ConfigB.Location = New System.Drawing.Point(223, 75)
		Me.ConfigB.Name = "ConfigB"
		Me.ConfigB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ConfigB.Size = New System.Drawing.Size(67, 25)
		Me.ConfigB.TabIndex = 169
		Me.ConfigB.Text = "Configure"
		Me.ConfigB.UseVisualStyleBackColor = False
		'
		'InitPCB
		'
		Me.InitPCB.BackColor = System.Drawing.Color.LightGray
		Me.InitPCB.Cursor = System.Windows.Forms.Cursors.Default
		Me.InitPCB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InitPCB.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InitPCB.Location = New System.Drawing.Point(8, 16)
		Me.InitPCB.Name = "InitPCB"
		Me.InitPCB.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InitPCB.Size = New System.Drawing.Size(169, 25)
		Me.InitPCB.TabIndex = 168
		Me.InitPCB.Text = "Initialize/Test Communication"
		Me.InitPCB.UseVisualStyleBackColor = False
		'
		'_Picture6_4
		'
		Me._Picture6_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture6_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture6_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture6_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Picture6_4.Image = CType(resources.GetObject("_Picture6_4.Image"), System.Drawing.Image)
		Me._Picture6_4.Location = New System.Drawing.Point(192, 24)
		Me._Picture6_4.Name = "_Picture6_4"
		Me._Picture6_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture6_4.Size = New System.Drawing.Size(25, 25)
		Me._Picture6_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me._Picture6_4.TabIndex = 213
		Me._Picture6_4.TabStop = False
		'
		'Label43
		'
		Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label43.Location = New System.Drawing.Point(8, 44)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(177, 17)
		Me.Label43.TabIndex = 224
		Me.Label43.Text = "Board Available on the Bus:"
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label29.Location = New System.Drawing.Point(176, 8)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(57, 17)
		Me.Label29.TabIndex = 195
		Me.Label29.Text = "USB OK"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(216, 18)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(89, 49)
		Me.Label10.TabIndex = 171
		Me.Label10.Text = "Highlight a Selection and Press Configure"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Frame5
		'
		Me.Frame5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Frame5.Controls.Add(Me.TXLED)
		Me.Frame5.Controls.Add(Me.PROG)
		Me.Frame5.Controls.Add(Me.SDLED)
		Me.Frame5.Controls.Add(Me.uCReset)
		Me.Frame5.Controls.Add(Me.PictureBox2)
		Me.Frame5.Controls.Add(Me._Picture6_1)
		Me.Frame5.Controls.Add(Me.TXENABLE)
		Me.Frame5.Controls.Add(Me.PWRLED)
		Me.Frame5.Controls.Add(Me._Picture6_3)
		Me.Frame5.Controls.Add(Me.Label28)
		Me.Frame5.Controls.Add(Me.Label33)
		Me.Frame5.Controls.Add(Me.Label26)
		Me.Frame5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame5.ForeColor = System.Drawing.SystemColors.MenuHighlight
		Me.Frame5.Location = New System.Drawing.Point(8, 116)
		Me.Frame5.Name = "Frame5"
		Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame5.Size = New System.Drawing.Size(321, 70)
		Me.Frame5.TabIndex = 172
		Me.Frame5.TabStop = False
		Me.Frame5.Text = "Status LED's and Controls"
		'
		'TXLED
		'
		Me.TXLED.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.TXLED.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXLED.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TXLED.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TXLED.Image = CType(resources.GetObject("TXLED.Image"), System.Drawing.Image)
		Me.TXLED.Location = New System.Drawing.Point(280, 14)
		Me.TXLED.Name = "TXLED"
		Me.TXLED.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TXLED.Size = New System.Drawing.Size(25, 25)
		Me.TXLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.TXLED.TabIndex = 350
		Me.TXLED.TabStop = False
		Me.TXLED.Visible = False
		'
		'PROG
		'
		Me.PROG.BackColor = System.Drawing.Color.LightGreen
		Me.PROG.Cursor = System.Windows.Forms.Cursors.Default
		Me.PROG.Enabled = False
		Me.PROG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PROG.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PROG.Location = New System.Drawing.Point(128, 45)
		Me.PROG.Name = "PROG"
		Me.PROG.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PROG.Size = New System.Drawing.Size(68, 22)
		Me.PROG.TabIndex = 349
		Me.PROG.Text = "Normal"
		Me.PROG.UseVisualStyleBackColor = False
		'
		'SDLED
		'
		Me.SDLED.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.SDLED.Cursor = System.Windows.Forms.Cursors.Default
		Me.SDLED.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SDLED.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SDLED.Image = CType(resources.GetObject("SDLED.Image"), System.Drawing.Image)
		Me.SDLED.Location = New System.Drawing.Point(171, 14)
		Me.SDLED.Name = "SDLED"
		Me.SDLED.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SDLED.Size = New System.Drawing.Size(25, 25)
		Me.SDLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.SDLED.TabIndex = 348
		Me.SDLED.TabStop = False
		Me.SDLED.Visible = False
		'
		'uCReset
		'
		Me.uCReset.BackColor = System.Drawing.Color.LightGray
		Me.uCReset.Cursor = System.Windows.Forms.Cursors.Default
		Me.uCReset.Enabled = False
		Me.uCReset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.uCReset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.uCReset.Location = New System.Drawing.Point(20, 47)
		Me.uCReset.Name = "uCReset"
		Me.uCReset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.uCReset.Size = New System.Drawing.Size(74, 19)
		Me.uCReset.TabIndex = 279
		Me.uCReset.Text = "uC Reset"
		Me.uCReset.UseVisualStyleBackColor = False
		'
		'PictureBox2
		'
		Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictureBox2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PictureBox2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
		Me.PictureBox2.Location = New System.Drawing.Point(280, 14)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictureBox2.Size = New System.Drawing.Size(25, 25)
		Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox2.TabIndex = 344
		Me.PictureBox2.TabStop = False
		'
		'_Picture6_1
		'
		Me._Picture6_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture6_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture6_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture6_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Picture6_1.Image = CType(resources.GetObject("_Picture6_1.Image"), System.Drawing.Image)
		Me._Picture6_1.Location = New System.Drawing.Point(171, 14)
		Me._Picture6_1.Name = "_Picture6_1"
		Me._Picture6_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture6_1.Size = New System.Drawing.Size(25, 25)
		Me._Picture6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me._Picture6_1.TabIndex = 332
		Me._Picture6_1.TabStop = False
		'
		'TXENABLE
		'
		Me.TXENABLE.BackColor = System.Drawing.Color.Aqua
		Me.TXENABLE.Cursor = System.Windows.Forms.Cursors.Default
		Me.TXENABLE.Enabled = False
		Me.TXENABLE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TXENABLE.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TXENABLE.Location = New System.Drawing.Point(229, 45)
		Me.TXENABLE.Name = "TXENABLE"
		Me.TXENABLE.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TXENABLE.Size = New System.Drawing.Size(68, 22)
		Me.TXENABLE.TabIndex = 322
		Me.TXENABLE.Text = "Enabled"
		Me.TXENABLE.UseVisualStyleBackColor = False
		'
		'PWRLED
		'
		Me.PWRLED.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.PWRLED.Cursor = System.Windows.Forms.Cursors.Default
		Me.PWRLED.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PWRLED.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PWRLED.Image = CType(resources.GetObject("PWRLED.Image"), System.Drawing.Image)
		Me.PWRLED.Location = New System.Drawing.Point(69, 14)
		Me.PWRLED.Name = "PWRLED"
		Me.PWRLED.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PWRLED.Size = New System.Drawing.Size(25, 25)
		Me.PWRLED.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PWRLED.TabIndex = 326
		Me.PWRLED.TabStop = False
		Me.PWRLED.Visible = False
		'
		'_Picture6_3
		'
		Me._Picture6_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me._Picture6_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Picture6_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Picture6_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._Picture6_3.Image = CType(resources.GetObject("_Picture6_3.Image"), System.Drawing.Image)
		Me._Picture6_3.Location = New System.Drawing.Point(69, 14)
		Me._Picture6_3.Name = "_Picture6_3"
		Me._Picture6_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Picture6_3.Size = New System.Drawing.Size(25, 25)
		Me._Picture6_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me._Picture6_3.TabIndex = 330
		Me._Picture6_3.TabStop = False
		'
		'Label28
		'
		Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label28.Location = New System.Drawing.Point(219, 20)
		Me.Label28.Name = "Label28"
		Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label28.Size = New System.Drawing.Size(61, 17)
		Me.Label28.TabIndex = 334
		Me.Label28.Text = "TX Disable"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(100, 20)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(71, 17)
		Me.Label33.TabIndex = 324
		Me.Label33.Text = "Signal Detect"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label26
		'
		Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label26.Location = New System.Drawing.Point(6, 21)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(59, 13)
		Me.Label26.TabIndex = 319
		Me.Label26.Text = "Power OK"
		'
		'HFRD25r2
		'
		Me.HFRD25r2.Controls.Add(Me.GroupBox2)
		Me.HFRD25r2.Controls.Add(Me.GroupBox5)
		Me.HFRD25r2.Controls.Add(Me.GroupBox10)
		Me.HFRD25r2.Controls.Add(Me.GroupBox13)
		Me.HFRD25r2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.HFRD25r2.ForeColor = System.Drawing.Color.Black
		Me.HFRD25r2.Location = New System.Drawing.Point(335, 4)
		Me.HFRD25r2.Name = "HFRD25r2"
		Me.HFRD25r2.Size = New System.Drawing.Size(353, 459)
		Me.HFRD25r2.TabIndex = 177
		Me.HFRD25r2.TabStop = False
		Me.HFRD25r2.Text = "HFRD-25.2 Board Configuration"
		Me.HFRD25r2.Visible = False
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.Button1)
		Me.GroupBox2.Controls.Add(Me.Button3)
		Me.GroupBox2.Controls.Add(Me.Button2)
		Me.GroupBox2.Controls.Add(Me.ModeR)
		Me.GroupBox2.ForeColor = System.Drawing.SystemColors.Desktop
		Me.GroupBox2.Location = New System.Drawing.Point(13, 105)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(333, 77)
		Me.GroupBox2.TabIndex = 280
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Operation Mode"
		'
		'Button1
		'
		Me.Button1.BackColor = System.Drawing.Color.LightGray
		Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button1.Location = New System.Drawing.Point(13, 54)
		Me.Button1.Name = "Button1"
		Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button1.Size = New System.Drawing.Size(80, 19)
		Me.Button1.TabIndex = 282
		Me.Button1.Text = "Read Mode"
		Me.Button1.UseVisualStyleBackColor = False
		'
		'Button3
		'
		Me.Button3.BackColor = System.Drawing.Color.LightGray
		Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button3.Location = New System.Drawing.Point(16, 34)
		Me.Button3.Name = "Button3"
		Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button3.Size = New System.Drawing.Size(74, 19)
		Me.Button3.TabIndex = 281
		Me.Button3.Text = "Set Default"
		Me.Button3.UseVisualStyleBackColor = False
		'
		'Button2
		'
		Me.Button2.BackColor = System.Drawing.Color.LightGray
		Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Button2.Location = New System.Drawing.Point(16, 15)
		Me.Button2.Name = "Button2"
		Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Button2.Size = New System.Drawing.Size(74, 19)
		Me.Button2.TabIndex = 280
		Me.Button2.Text = "Set Mode"
		Me.Button2.UseVisualStyleBackColor = False
		'
		'ModeR
		'
		Me.ModeR.CheckOnClick = True
		Me.ModeR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ModeR.FormattingEnabled = True
		Me.ModeR.Items.AddRange(New Object() {"Cont. (Check)/ Burst (UnCheck) ", "Run Open Loop ", "Auto Memory Update", "Software Disable", "Disable VCC PWM Comp.", "Ignore Bursts < 500ns", "Enable Tracking Error Comp", "Disable PWM Boost Charge"})
		Me.ModeR.Location = New System.Drawing.Point(107, 9)
		Me.ModeR.Name = "ModeR"
		Me.ModeR.Size = New System.Drawing.Size(220, 64)
		Me.ModeR.TabIndex = 279
		Me.ModeR.ThreeDCheckBoxes = True
		'
		'GroupBox5
		'
		Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.GroupBox5.Controls.Add(Me.TIndex)
		Me.GroupBox5.Controls.Add(Me.CalTemp)
		Me.GroupBox5.Controls.Add(Me.Resistance)
		Me.GroupBox5.Controls.Add(Me.Label2)
		Me.GroupBox5.Controls.Add(Me.LUTS)
		Me.GroupBox5.Controls.Add(Me.LUTChange)
		Me.GroupBox5.Controls.Add(Me.Label14)
		Me.GroupBox5.Controls.Add(Me.Label5)
		Me.GroupBox5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox5.ForeColor = System.Drawing.SystemColors.Desktop
		Me.GroupBox5.Location = New System.Drawing.Point(12, 185)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox5.Size = New System.Drawing.Size(335, 94)
		Me.GroupBox5.TabIndex = 278
		Me.GroupBox5.TabStop = False
		Me.GroupBox5.Text = "Instant On Settings"
		'
		'TIndex
		'
		Me.TIndex.AcceptsReturn = True
		Me.TIndex.BackColor = System.Drawing.SystemColors.Window
		Me.TIndex.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TIndex.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TIndex.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TIndex.Location = New System.Drawing.Point(270, 53)
		Me.TIndex.MaxLength = 0
		Me.TIndex.Name = "TIndex"
		Me.TIndex.ReadOnly = True
		Me.TIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TIndex.Size = New System.Drawing.Size(55, 20)
		Me.TIndex.TabIndex = 305
		Me.TIndex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'CalTemp
		'
		Me.CalTemp.AcceptsReturn = True
		Me.CalTemp.BackColor = System.Drawing.SystemColors.Window
		Me.CalTemp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.CalTemp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CalTemp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CalTemp.Location = New System.Drawing.Point(270, 19)
		Me.CalTemp.MaxLength = 0
		Me.CalTemp.Name = "CalTemp"
		Me.CalTemp.ReadOnly = True
		Me.CalTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CalTemp.Size = New System.Drawing.Size(55, 20)
		Me.CalTemp.TabIndex = 308
		Me.CalTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Resistance
		'
		Me.Resistance.BackColor = System.Drawing.SystemColors.Window
		Me.Resistance.Cursor = System.Windows.Forms.Cursors.Default
		Me.Resistance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Resistance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Resistance.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Resistance.FormattingEnabled = True
		Me.Resistance.Items.AddRange(New Object() {"LUT Settings (in Hex)", "LUT Settings (in Decimal)"})
		Me.Resistance.Location = New System.Drawing.Point(6, 16)
		Me.Resistance.Name = "Resistance"
		Me.Resistance.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Resistance.Size = New System.Drawing.Size(164, 22)
		Me.Resistance.TabIndex = 288
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(197, 16)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(75, 34)
		Me.Label2.TabIndex = 307
		Me.Label2.Text = "Calibrated Temperature"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'LUTS
		'
		Me.LUTS.AcceptsReturn = True
		Me.LUTS.BackColor = System.Drawing.SystemColors.Window
		Me.LUTS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.LUTS.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LUTS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.LUTS.Location = New System.Drawing.Point(19, 68)
		Me.LUTS.MaxLength = 0
		Me.LUTS.Name = "LUTS"
		Me.LUTS.ReadOnly = True
		Me.LUTS.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LUTS.Size = New System.Drawing.Size(74, 20)
		Me.LUTS.TabIndex = 258
		Me.LUTS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'LUTChange
		'
		Me.LUTChange.BackColor = System.Drawing.Color.LightGray
		Me.LUTChange.Cursor = System.Windows.Forms.Cursors.Default
		Me.LUTChange.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.LUTChange.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LUTChange.Location = New System.Drawing.Point(103, 53)
		Me.LUTChange.Name = "LUTChange"
		Me.LUTChange.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LUTChange.Size = New System.Drawing.Size(74, 20)
		Me.LUTChange.TabIndex = 256
		Me.LUTChange.Text = "Set Values"
		Me.LUTChange.UseVisualStyleBackColor = False
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(16, 40)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(81, 25)
		Me.Label14.TabIndex = 259
		Me.Label14.Text = "Look-Up " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Table Value"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(189, 50)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(83, 36)
		Me.Label5.TabIndex = 306
		Me.Label5.Text = "Temperature Index"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'GroupBox10
		'
		Me.GroupBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.GroupBox10.Controls.Add(Me.Label1)
		Me.GroupBox10.Controls.Add(Me.MemCom)
		Me.GroupBox10.Controls.Add(Me.GroupBox11)
		Me.GroupBox10.Controls.Add(Me.GroupBox12)
		Me.GroupBox10.Controls.Add(Me.ADDSpace)
		Me.GroupBox10.Controls.Add(Me.Label38)
		Me.GroupBox10.Controls.Add(Me.Label39)
		Me.GroupBox10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox10.ForeColor = System.Drawing.SystemColors.Desktop
		Me.GroupBox10.Location = New System.Drawing.Point(10, 278)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox10.Size = New System.Drawing.Size(337, 179)
		Me.GroupBox10.TabIndex = 276
		Me.GroupBox10.TabStop = False
		Me.GroupBox10.Text = "Controller Memory (All Values In Hex)"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.SeaGreen
		Me.Label1.Location = New System.Drawing.Point(38, 14)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(282, 27)
		Me.Label1.TabIndex = 298
		Me.Label1.Text = "Only EEPROM and SRAM Locations can be written." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Writing to SRAM may affect controll" & _
			"er operation."
		'
		'MemCom
		'
		Me.MemCom.BackColor = System.Drawing.SystemColors.Window
		Me.MemCom.Cursor = System.Windows.Forms.Cursors.Default
		Me.MemCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.MemCom.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MemCom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MemCom.FormattingEnabled = True
		Me.MemCom.ItemHeight = 14
		Me.MemCom.Items.AddRange(New Object() {"SRAM", "EEPROM", "REGISTERS"})
		Me.MemCom.Location = New System.Drawing.Point(110, 45)
		Me.MemCom.Name = "MemCom"
		Me.MemCom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MemCom.Size = New System.Drawing.Size(217, 22)
		Me.MemCom.TabIndex = 276
		'
		'GroupBox11
		'
		Me.GroupBox11.Controls.Add(Me.ByteData)
		Me.GroupBox11.Controls.Add(Me.ByteAdd)
		Me.GroupBox11.Controls.Add(Me.cmdRDByte)
		Me.GroupBox11.Controls.Add(Me.cmdWRByte)
		Me.GroupBox11.Controls.Add(Me.Label32)
		Me.GroupBox11.Controls.Add(Me.Label34)
		Me.GroupBox11.Location = New System.Drawing.Point(149, 64)
		Me.GroupBox11.Name = "GroupBox11"
		Me.GroupBox11.Size = New System.Drawing.Size(180, 57)
		Me.GroupBox11.TabIndex = 297
		Me.GroupBox11.TabStop = False
		'
		'ByteData
		'
		Me.ByteData.AcceptsReturn = True
		Me.ByteData.BackColor = System.Drawing.SystemColors.Window
		Me.ByteData.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ByteData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ByteData.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ByteData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ByteData.Location = New System.Drawing.Point(60, 23)
		Me.ByteData.MaxLength = 2
		Me.ByteData.Name = "ByteData"
		Me.ByteData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ByteData.Size = New System.Drawing.Size(41, 26)
		Me.ByteData.TabIndex = 287
		Me.ByteData.Text = "00"
		Me.ByteData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'ByteAdd
		'
		Me.ByteAdd.AcceptsReturn = True
		Me.ByteAdd.BackColor = System.Drawing.SystemColors.Window
		Me.ByteAdd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.ByteAdd.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ByteAdd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ByteAdd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ByteAdd.Location = New System.Drawing.Point(15, 23)
		Me.ByteAdd.MaxLength = 2
		Me.ByteAdd.Name = "ByteAdd"
		Me.ByteAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ByteAdd.Size = New System.Drawing.Size(41, 26)
		Me.ByteAdd.TabIndex = 286
		Me.ByteAdd.Text = "00"
		Me.ByteAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'cmdRDByte
		'
		Me.cmdRDByte.BackColor = System.Drawing.Color.LightGray
		Me.cmdRDByte.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRDByte.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRDByte.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRDByte.Location = New System.Drawing.Point(110, 9)
		Me.cmdRDByte.Name = "cmdRDByte"
		Me.cmdRDByte.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRDByte.Size = New System.Drawing.Size(65, 21)
		Me.cmdRDByte.TabIndex = 279
		Me.cmdRDByte.Text = "Read Byte"
		Me.cmdRDByte.UseVisualStyleBackColor = False
		'
		'cmdWRByte
		'
		Me.cmdWRByte.BackColor = System.Drawing.Color.LightGray
		Me.cmdWRByte.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWRByte.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWRByte.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWRByte.Location = New System.Drawing.Point(110, 32)
		Me.cmdWRByte.Name = "cmdWRByte"
		Me.cmdWRByte.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWRByte.Size = New System.Drawing.Size(66, 22)
		Me.cmdWRByte.TabIndex = 278
		Me.cmdWRByte.Text = "Write Byte"
		Me.cmdWRByte.UseVisualStyleBackColor = False
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(11, 9)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(50, 20)
		Me.Label32.TabIndex = 283
		Me.Label32.Text = "Address"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(60, 9)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(41, 17)
		Me.Label34.TabIndex = 282
		Me.Label34.Text = "Data"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'GroupBox12
		'
		Me.GroupBox12.Controls.Add(Me.Add2Byte)
		Me.GroupBox12.Controls.Add(Me.Label35)
		Me.GroupBox12.Controls.Add(Me.Data2ByteH)
		Me.GroupBox12.Controls.Add(Me.Label36)
		Me.GroupBox12.Controls.Add(Me.cmdWrByte2)
		Me.GroupBox12.Controls.Add(Me.cmdRdByte2)
		Me.GroupBox12.Controls.Add(Me.Data2ByteL)
		Me.GroupBox12.Controls.Add(Me.Label37)
		Me.GroupBox12.Location = New System.Drawing.Point(65, 116)
		Me.GroupBox12.Name = "GroupBox12"
		Me.GroupBox12.Size = New System.Drawing.Size(266, 61)
		Me.GroupBox12.TabIndex = 296
		Me.GroupBox12.TabStop = False
		'
		'Add2Byte
		'
		Me.Add2Byte.AcceptsReturn = True
		Me.Add2Byte.BackColor = System.Drawing.SystemColors.Window
		Me.Add2Byte.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.Add2Byte.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Add2Byte.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Add2Byte.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Add2Byte.Location = New System.Drawing.Point(19, 23)
		Me.Add2Byte.MaxLength = 2
		Me.Add2Byte.Name = "Add2Byte"
		Me.Add2Byte.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Add2Byte.Size = New System.Drawing.Size(41, 26)
		Me.Add2Byte.TabIndex = 292
		Me.Add2Byte.Text = "00"
		Me.Add2Byte.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Location = New System.Drawing.Point(15, 9)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(50, 12)
		Me.Label35.TabIndex = 295
		Me.Label35.Text = "Address"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Data2ByteH
		'
		Me.Data2ByteH.AcceptsReturn = True
		Me.Data2ByteH.BackColor = System.Drawing.SystemColors.Window
		Me.Data2ByteH.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.Data2ByteH.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Data2ByteH.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Data2ByteH.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Data2ByteH.Location = New System.Drawing.Point(71, 23)
		Me.Data2ByteH.MaxLength = 2
		Me.Data2ByteH.Name = "Data2ByteH"
		Me.Data2ByteH.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Data2ByteH.Size = New System.Drawing.Size(41, 26)
		Me.Data2ByteH.TabIndex = 293
		Me.Data2ByteH.Text = "00"
		Me.Data2ByteH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(70, 9)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(41, 17)
		Me.Label36.TabIndex = 294
		Me.Label36.Text = "Data H"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'cmdWrByte2
		'
		Me.cmdWrByte2.BackColor = System.Drawing.Color.LightGray
		Me.cmdWrByte2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdWrByte2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdWrByte2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdWrByte2.Location = New System.Drawing.Point(175, 35)
		Me.cmdWrByte2.Name = "cmdWrByte2"
		Me.cmdWrByte2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdWrByte2.Size = New System.Drawing.Size(89, 22)
		Me.cmdWrByte2.TabIndex = 291
		Me.cmdWrByte2.Text = "Write 2 Bytes"
		Me.cmdWrByte2.UseVisualStyleBackColor = False
		'
		'cmdRdByte2
		'
		Me.cmdRdByte2.BackColor = System.Drawing.Color.LightGray
		Me.cmdRdByte2.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRdByte2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRdByte2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRdByte2.Location = New System.Drawing.Point(175, 12)
		Me.cmdRdByte2.Name = "cmdRdByte2"
		Me.cmdRdByte2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRdByte2.Size = New System.Drawing.Size(87, 21)
		Me.cmdRdByte2.TabIndex = 290
		Me.cmdRdByte2.Text = "Read 2 Bytes"
		Me.cmdRdByte2.UseVisualStyleBackColor = False
		'
		'Data2ByteL
		'
		Me.Data2ByteL.AcceptsReturn = True
		Me.Data2ByteL.BackColor = System.Drawing.SystemColors.Window
		Me.Data2ByteL.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
		Me.Data2ByteL.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Data2ByteL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Data2ByteL.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Data2ByteL.Location = New System.Drawing.Point(126, 23)
		Me.Data2ByteL.MaxLength = 2
		Me.Data2ByteL.Name = "Data2ByteL"
		Me.Data2ByteL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Data2ByteL.Size = New System.Drawing.Size(41, 26)
		Me.Data2ByteL.TabIndex = 288
		Me.Data2ByteL.Text = "00"
		Me.Data2ByteL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Location = New System.Drawing.Point(126, 9)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(41, 17)
		Me.Label37.TabIndex = 289
		Me.Label37.Text = "Data L"
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'ADDSpace
		'
		Me.ADDSpace.AcceptsReturn = True
		Me.ADDSpace.BackColor = System.Drawing.SystemColors.Window
		Me.ADDSpace.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ADDSpace.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ADDSpace.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ADDSpace.Location = New System.Drawing.Point(21, 90)
		Me.ADDSpace.MaxLength = 0
		Me.ADDSpace.Name = "ADDSpace"
		Me.ADDSpace.ReadOnly = True
		Me.ADDSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ADDSpace.Size = New System.Drawing.Size(113, 26)
		Me.ADDSpace.TabIndex = 277
		Me.ADDSpace.Text = "Text1"
		'
		'Label38
		'
		Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Location = New System.Drawing.Point(35, 49)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(69, 11)
		Me.Label38.TabIndex = 285
		Me.Label38.Text = "Table Select:"
		'
		'Label39
		'
		Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label39.Location = New System.Drawing.Point(21, 76)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(113, 17)
		Me.Label39.TabIndex = 284
		Me.Label39.Text = "Address Range:"
		'
		'GroupBox13
		'
		Me.GroupBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.GroupBox13.Controls.Add(Me.RD25R2Units)
		Me.GroupBox13.Controls.Add(Me.IMD2MON)
		Me.GroupBox13.Controls.Add(Me.IMD1MON)
		Me.GroupBox13.Controls.Add(Me.BIASMON)
		Me.GroupBox13.Controls.Add(Me.VCCMON)
		Me.GroupBox13.Controls.Add(Me.TEMPMON)
		Me.GroupBox13.Controls.Add(Me.Label40)
		Me.GroupBox13.Controls.Add(Me.Label41)
		Me.GroupBox13.Controls.Add(Me.Label42)
		Me.GroupBox13.Controls.Add(Me.Label44)
		Me.GroupBox13.Controls.Add(Me.Label45)
		Me.GroupBox13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox13.ForeColor = System.Drawing.SystemColors.Desktop
		Me.GroupBox13.Location = New System.Drawing.Point(10, 13)
		Me.GroupBox13.Name = "GroupBox13"
		Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GroupBox13.Size = New System.Drawing.Size(337, 92)
		Me.GroupBox13.TabIndex = 229
		Me.GroupBox13.TabStop = False
		Me.GroupBox13.Text = "Monitors"
		'
		'RD25R2Units
		'
		Me.RD25R2Units.BackColor = System.Drawing.SystemColors.Window
		Me.RD25R2Units.Cursor = System.Windows.Forms.Cursors.Default
		Me.RD25R2Units.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.RD25R2Units.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.RD25R2Units.ForeColor = System.Drawing.SystemColors.WindowText
		Me.RD25R2Units.FormattingEnabled = True
		Me.RD25R2Units.Items.AddRange(New Object() {"Hexadecimal Value", "Decimal Value", "Calibrated Values"})
		Me.RD25R2Units.Location = New System.Drawing.Point(21, 17)
		Me.RD25R2Units.Name = "RD25R2Units"
		Me.RD25R2Units.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.RD25R2Units.Size = New System.Drawing.Size(143, 22)
		Me.RD25R2Units.TabIndex = 274
		'
		'IMD2MON
		'
		Me.IMD2MON.AcceptsReturn = True
		Me.IMD2MON.BackColor = System.Drawing.SystemColors.Window
		Me.IMD2MON.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IMD2MON.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IMD2MON.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IMD2MON.Location = New System.Drawing.Point(253, 64)
		Me.IMD2MON.MaxLength = 0
		Me.IMD2MON.Name = "IMD2MON"
		Me.IMD2MON.ReadOnly = True
		Me.IMD2MON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IMD2MON.Size = New System.Drawing.Size(71, 20)
		Me.IMD2MON.TabIndex = 233
		Me.IMD2MON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'IMD1MON
		'
		Me.IMD1MON.AcceptsReturn = True
		Me.IMD1MON.BackColor = System.Drawing.SystemColors.Window
		Me.IMD1MON.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.IMD1MON.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IMD1MON.ForeColor = System.Drawing.SystemColors.WindowText
		Me.IMD1MON.Location = New System.Drawing.Point(253, 38)
		Me.IMD1MON.MaxLength = 0
		Me.IMD1MON.Name = "IMD1MON"
		Me.IMD1MON.ReadOnly = True
		Me.IMD1MON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.IMD1MON.Size = New System.Drawing.Size(71, 20)
		Me.IMD1MON.TabIndex = 232
		Me.IMD1MON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'BIASMON
		'
		Me.BIASMON.AcceptsReturn = True
		Me.BIASMON.BackColor = System.Drawing.SystemColors.Window
		Me.BIASMON.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.BIASMON.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BIASMON.ForeColor = System.Drawing.SystemColors.WindowText
		Me.BIASMON.Location = New System.Drawing.Point(253, 12)
		Me.BIASMON.MaxLength = 0
		Me.BIASMON.Name = "BIASMON"
		Me.BIASMON.ReadOnly = True
		Me.BIASMON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BIASMON.Size = New System.Drawing.Size(71, 20)
		Me.BIASMON.TabIndex = 231
		Me.BIASMON.TabStop = False
		Me.BIASMON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'VCCMON
		'
		Me.VCCMON.AcceptsReturn = True
		Me.VCCMON.BackColor = System.Drawing.SystemColors.Window
		Me.VCCMON.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.VCCMON.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VCCMON.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VCCMON.Location = New System.Drawing.Point(91, 67)
		Me.VCCMON.MaxLength = 0
		Me.VCCMON.Name = "VCCMON"
		Me.VCCMON.ReadOnly = True
		Me.VCCMON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VCCMON.Size = New System.Drawing.Size(71, 20)
		Me.VCCMON.TabIndex = 230
		Me.VCCMON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TEMPMON
		'
		Me.TEMPMON.AcceptsReturn = True
		Me.TEMPMON.BackColor = System.Drawing.SystemColors.Window
		Me.TEMPMON.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TEMPMON.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TEMPMON.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TEMPMON.Location = New System.Drawing.Point(91, 45)
		Me.TEMPMON.MaxLength = 0
		Me.TEMPMON.Name = "TEMPMON"
		Me.TEMPMON.ReadOnly = True
		Me.TEMPMON.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TEMPMON.Size = New System.Drawing.Size(71, 20)
		Me.TEMPMON.TabIndex = 229
		Me.TEMPMON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label40.Location = New System.Drawing.Point(173, 66)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(81, 17)
		Me.Label40.TabIndex = 238
		Me.Label40.Text = "RSSI"
		Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label41.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Label41.Location = New System.Drawing.Point(176, 39)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(78, 19)
		Me.Label41.TabIndex = 237
		Me.Label41.Text = "Monitor Diode"
		Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label42
		'
		Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label42.Location = New System.Drawing.Point(181, 14)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(73, 17)
		Me.Label42.TabIndex = 236
		Me.Label42.Text = "Bias Current"
		Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label44
		'
		Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label44.Location = New System.Drawing.Point(29, 69)
		Me.Label44.Name = "Label44"
		Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label44.Size = New System.Drawing.Size(59, 16)
		Me.Label44.TabIndex = 235
		Me.Label44.Text = " Supply Voltage"
		Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label45.Location = New System.Drawing.Point(16, 48)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(73, 17)
		Me.Label45.TabIndex = 234
		Me.Label45.Text = "Temperature"
		Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'UpdateT
		'
		Me.UpdateT.Interval = 250
		'
		'Timer1
		'
		Me.Timer1.Interval = 500
		'
		'PictureBox1
		'
		Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
		Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
		Me.PictureBox1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.PictureBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.PictureBox1.Size = New System.Drawing.Size(249, 49)
		Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.PictureBox1.TabIndex = 167
		Me.PictureBox1.TabStop = False
		'
		'USBSupply
		'
		Me.USBSupply.AutoSize = True
		Me.USBSupply.Location = New System.Drawing.Point(278, 29)
		Me.USBSupply.Name = "USBSupply"
		Me.USBSupply.Size = New System.Drawing.Size(145, 18)
		Me.USBSupply.TabIndex = 168
		Me.USBSupply.Text = "Power From USB Supply"
		Me.USBSupply.UseVisualStyleBackColor = True
		Me.USBSupply.Visible = False
		'
		'frmMain
		'
		Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.BackColor = System.Drawing.SystemColors.Highlight
		Me.ClientSize = New System.Drawing.Size(725, 544)
		Me.Controls.Add(Me._Picture2_1)
		Me.Controls.Add(Me.USBSupply)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.PictureBox1)
		Me.Controls.Add(Me.chkUseControlTransfersOnly)
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(21, 28)
		Me.Name = "frmMain"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "GEPON Evaluation Software"
		CType(Me._Picture2_1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame1.ResumeLayout(False)
		Me.GroupBox9.ResumeLayout(False)
		Me.GroupBox9.PerformLayout()
		CType(Me.ADJ3V, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.Frame6.ResumeLayout(False)
		CType(Me.USBOK, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Picture6_4, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Frame5.ResumeLayout(False)
		CType(Me.TXLED, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.SDLED, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Picture6_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PWRLED, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._Picture6_3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.HFRD25r2.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox5.PerformLayout()
		Me.GroupBox10.ResumeLayout(False)
		Me.GroupBox10.PerformLayout()
		Me.GroupBox11.ResumeLayout(False)
		Me.GroupBox11.PerformLayout()
		Me.GroupBox12.ResumeLayout(False)
		Me.GroupBox12.PerformLayout()
		Me.GroupBox13.ResumeLayout(False)
		Me.GroupBox13.PerformLayout()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
