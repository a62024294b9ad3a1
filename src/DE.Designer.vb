<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DE
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents FormRetCD As System.Windows.Forms.TextBox
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents CBSA As System.Windows.Forms.TextBox
	Public WithEvents Total As System.Windows.Forms.TextBox
	Public WithEvents Age As System.Windows.Forms.TextBox
	Public WithEvents Prov As System.Windows.Forms.TextBox
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DE))
    Me.FormRetCD = New System.Windows.Forms.TextBox()
    Me.Frame1 = New System.Windows.Forms.GroupBox()
    Me.Command1 = New System.Windows.Forms.Button()
    Me.Command2 = New System.Windows.Forms.Button()
    Me.Text1 = New System.Windows.Forms.TextBox()
    Me.CBSA = New System.Windows.Forms.TextBox()
    Me.Total = New System.Windows.Forms.TextBox()
    Me.Age = New System.Windows.Forms.TextBox()
    Me.Prov = New System.Windows.Forms.TextBox()
    Me.Label23 = New System.Windows.Forms.Label()
    Me.Label20 = New System.Windows.Forms.Label()
    Me.Label8 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ICDVersion = New System.Windows.Forms.ComboBox()
    Me.Label48 = New System.Windows.Forms.Label()
    Me.idx0 = New System.Windows.Forms.TextBox()
    Me.idx9 = New System.Windows.Forms.TextBox()
    Me.idx8 = New System.Windows.Forms.TextBox()
    Me.idx7 = New System.Windows.Forms.TextBox()
    Me.idx6 = New System.Windows.Forms.TextBox()
    Me.idx5 = New System.Windows.Forms.TextBox()
    Me.idx4 = New System.Windows.Forms.TextBox()
    Me.idx3 = New System.Windows.Forms.TextBox()
    Me.idx2 = New System.Windows.Forms.TextBox()
    Me.IPDX = New System.Windows.Forms.TextBox()
    Me.Label11 = New System.Windows.Forms.Label()
    Me.Label21 = New System.Windows.Forms.Label()
    Me.Label22 = New System.Windows.Forms.Label()
    Me.Label24 = New System.Windows.Forms.Label()
    Me.Label25 = New System.Windows.Forms.Label()
    Me.Label26 = New System.Windows.Forms.Label()
    Me.Label27 = New System.Windows.Forms.Label()
    Me.Label28 = New System.Windows.Forms.Label()
    Me.Label29 = New System.Windows.Forms.Label()
    Me.Label30 = New System.Windows.Forms.Label()
    Me.WageIndex = New System.Windows.Forms.TextBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Sessions = New System.Windows.Forms.TextBox()
    Me.Height = New System.Windows.Forms.TextBox()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.LineDate = New System.Windows.Forms.TextBox()
    Me.Weight = New System.Windows.Forms.TextBox()
    Me.Label9 = New System.Windows.Forms.Label()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.OnsetDate = New System.Windows.Forms.TextBox()
    Me.RevCode = New System.Windows.Forms.TextBox()
    Me.Label12 = New System.Windows.Forms.Label()
    Me.Label13 = New System.Windows.Forms.Label()
    Me.OutlierAmt = New System.Windows.Forms.TextBox()
    Me.CondCode = New System.Windows.Forms.TextBox()
    Me.Label14 = New System.Windows.Forms.Label()
    Me.Label15 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.oPPSAmt = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.oCompAmt = New System.Windows.Forms.TextBox()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.oOutlierAmt = New System.Windows.Forms.TextBox()
    Me.Label17 = New System.Windows.Forms.Label()
    Me.ThruDate = New System.Windows.Forms.TextBox()
    Me.Label18 = New System.Windows.Forms.Label()
    Me.QuitCommand = New System.Windows.Forms.Button()
    Me.Comorbidities = New System.Windows.Forms.TextBox()
    Me.Label19 = New System.Windows.Forms.Label()
    Me.TDrugAmt = New System.Windows.Forms.TextBox()
    Me.Label31 = New System.Windows.Forms.Label()
    Me.CFactor = New System.Windows.Forms.TextBox()
    Me.Label32 = New System.Windows.Forms.Label()
    Me.TSuppliesAmt = New System.Windows.Forms.TextBox()
    Me.Label33 = New System.Windows.Forms.Label()
    Me.TCRAAmt = New System.Windows.Forms.TextBox()
    Me.Label34 = New System.Windows.Forms.Label()
    Me.Frame1.SuspendLayout()
    Me.SuspendLayout()
    '
    'FormRetCD
    '
    Me.FormRetCD.AcceptsReturn = True
    Me.FormRetCD.BackColor = System.Drawing.SystemColors.Window
    Me.FormRetCD.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.FormRetCD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormRetCD.ForeColor = System.Drawing.SystemColors.WindowText
    Me.FormRetCD.Location = New System.Drawing.Point(106, 540)
    Me.FormRetCD.MaxLength = 0
    Me.FormRetCD.Name = "FormRetCD"
    Me.FormRetCD.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.FormRetCD.Size = New System.Drawing.Size(65, 20)
    Me.FormRetCD.TabIndex = 77
    Me.FormRetCD.TabStop = false
    '
    'Frame1
    '
    Me.Frame1.BackColor = System.Drawing.SystemColors.Control
    Me.Frame1.Controls.Add(Me.Command1)
    Me.Frame1.Controls.Add(Me.Command2)
    Me.Frame1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame1.Location = New System.Drawing.Point(324, 15)
    Me.Frame1.Name = "Frame1"
    Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame1.Size = New System.Drawing.Size(159, 131)
    Me.Frame1.TabIndex = 25
    Me.Frame1.TabStop = false
    '
    'Command1
    '
    Me.Command1.BackColor = System.Drawing.SystemColors.Control
    Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command1.Location = New System.Drawing.Point(18, 80)
    Me.Command1.Name = "Command1"
    Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command1.Size = New System.Drawing.Size(125, 33)
    Me.Command1.TabIndex = 31
    Me.Command1.Text = "Clear/Next Case"
    Me.Command1.UseVisualStyleBackColor = false
    '
    'Command2
    '
    Me.Command2.BackColor = System.Drawing.SystemColors.Control
    Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Command2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Command2.Location = New System.Drawing.Point(18, 22)
    Me.Command2.Name = "Command2"
    Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Command2.Size = New System.Drawing.Size(125, 33)
    Me.Command2.TabIndex = 30
    Me.Command2.Text = "Perform ESRDCalc"
    Me.Command2.UseVisualStyleBackColor = false
    '
    'Text1
    '
    Me.Text1.AcceptsReturn = True
    Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(192,Byte),Integer))
    Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Text1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text1.Location = New System.Drawing.Point(282, 213)
    Me.Text1.MaxLength = 0
    Me.Text1.Multiline = true
    Me.Text1.Name = "Text1"
    Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.Text1.Size = New System.Drawing.Size(201, 127)
    Me.Text1.TabIndex = 69
    Me.Text1.TabStop = false
    '
    'CBSA
    '
    Me.CBSA.AcceptsReturn = True
    Me.CBSA.BackColor = System.Drawing.SystemColors.Window
    Me.CBSA.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CBSA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CBSA.ForeColor = System.Drawing.SystemColors.WindowText
    Me.CBSA.Location = New System.Drawing.Point(106, 504)
    Me.CBSA.MaxLength = 0
    Me.CBSA.Name = "CBSA"
    Me.CBSA.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.CBSA.Size = New System.Drawing.Size(65, 20)
    Me.CBSA.TabIndex = 49
    Me.CBSA.TabStop = false
    '
    'Total
    '
    Me.Total.AcceptsReturn = True
    Me.Total.BackColor = System.Drawing.SystemColors.Window
    Me.Total.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Total.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Total.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Total.Location = New System.Drawing.Point(118, 472)
    Me.Total.MaxLength = 0
    Me.Total.Name = "Total"
    Me.Total.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Total.Size = New System.Drawing.Size(99, 20)
    Me.Total.TabIndex = 153
    Me.Total.TabStop = false
    '
    'Age
    '
    Me.Age.AcceptsReturn = True
    Me.Age.BackColor = System.Drawing.SystemColors.Window
    Me.Age.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Age.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Age.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Age.Location = New System.Drawing.Point(78, 37)
    Me.Age.MaxLength = 0
    Me.Age.Name = "Age"
    Me.Age.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Age.Size = New System.Drawing.Size(65, 20)
    Me.Age.TabIndex = 1
    '
    'Prov
    '
    Me.Prov.AcceptsReturn = True
    Me.Prov.BackColor = System.Drawing.SystemColors.Window
    Me.Prov.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Prov.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
    Me.Prov.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Prov.Location = New System.Drawing.Point(78, 16)
    Me.Prov.MaxLength = 0
    Me.Prov.Name = "Prov"
    Me.Prov.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Prov.Size = New System.Drawing.Size(65, 20)
    Me.Prov.TabIndex = 0
    '
    'Label23
    '
    Me.Label23.BackColor = System.Drawing.SystemColors.Control
    Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label23.Location = New System.Drawing.Point(13, 540)
    Me.Label23.Name = "Label23"
    Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label23.Size = New System.Drawing.Size(90, 19)
    Me.Label23.TabIndex = 78
    Me.Label23.Text = "RetCD:"
    '
    'Label20
    '
    Me.Label20.BackColor = System.Drawing.SystemColors.Control
    Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label20.Location = New System.Drawing.Point(13, 504)
    Me.Label20.Name = "Label20"
    Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label20.Size = New System.Drawing.Size(90, 19)
    Me.Label20.TabIndex = 65
    Me.Label20.Text = " CBSA"
    '
    'Label8
    '
    Me.Label8.BackColor = System.Drawing.SystemColors.Control
    Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label8.Location = New System.Drawing.Point(13, 472)
    Me.Label8.Name = "Label8"
    Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label8.Size = New System.Drawing.Size(99, 19)
    Me.Label8.TabIndex = 53
    Me.Label8.Text = "Total Amt"
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.SystemColors.Control
    Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(16, 37)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label4.Size = New System.Drawing.Size(65, 20)
    Me.Label4.TabIndex = 49
    Me.Label4.Text = "Age"
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(16, 16)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(65, 20)
    Me.Label1.TabIndex = 46
    Me.Label1.Text = "Prov"
    '
    'ICDVersion
    '
    Me.ICDVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ICDVersion.FormattingEnabled = true
    Me.ICDVersion.Items.AddRange(New Object() {"9", "0"})
    Me.ICDVersion.Location = New System.Drawing.Point(208, 14)
    Me.ICDVersion.Name = "ICDVersion"
    Me.ICDVersion.Size = New System.Drawing.Size(35, 22)
    Me.ICDVersion.TabIndex = 14
    '
    'Label48
    '
    Me.Label48.BackColor = System.Drawing.SystemColors.Control
    Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label48.Location = New System.Drawing.Point(160, 14)
    Me.Label48.Name = "Label48"
    Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label48.Size = New System.Drawing.Size(49, 22)
    Me.Label48.TabIndex = 121
    Me.Label48.Text = "ICD"
    '
    'idx0
    '
    Me.idx0.AcceptsReturn = True
    Me.idx0.BackColor = System.Drawing.SystemColors.Window
    Me.idx0.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx0.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx0.Location = New System.Drawing.Point(208, 226)
    Me.idx0.MaxLength = 0
    Me.idx0.Name = "idx0"
    Me.idx0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx0.Size = New System.Drawing.Size(52, 20)
    Me.idx0.TabIndex = 24
    '
    'idx9
    '
    Me.idx9.AcceptsReturn = True
    Me.idx9.BackColor = System.Drawing.SystemColors.Window
    Me.idx9.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx9.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx9.Location = New System.Drawing.Point(208, 205)
    Me.idx9.MaxLength = 0
    Me.idx9.Name = "idx9"
    Me.idx9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx9.Size = New System.Drawing.Size(52, 20)
    Me.idx9.TabIndex = 23
    '
    'idx8
    '
    Me.idx8.AcceptsReturn = True
    Me.idx8.BackColor = System.Drawing.SystemColors.Window
    Me.idx8.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx8.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx8.Location = New System.Drawing.Point(208, 184)
    Me.idx8.MaxLength = 0
    Me.idx8.Name = "idx8"
    Me.idx8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx8.Size = New System.Drawing.Size(52, 20)
    Me.idx8.TabIndex = 22
    '
    'idx7
    '
    Me.idx7.AcceptsReturn = True
    Me.idx7.BackColor = System.Drawing.SystemColors.Window
    Me.idx7.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx7.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx7.Location = New System.Drawing.Point(208, 163)
    Me.idx7.MaxLength = 0
    Me.idx7.Name = "idx7"
    Me.idx7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx7.Size = New System.Drawing.Size(52, 20)
    Me.idx7.TabIndex = 21
    '
    'idx6
    '
    Me.idx6.AcceptsReturn = True
    Me.idx6.BackColor = System.Drawing.SystemColors.Window
    Me.idx6.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx6.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx6.Location = New System.Drawing.Point(208, 142)
    Me.idx6.MaxLength = 0
    Me.idx6.Name = "idx6"
    Me.idx6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx6.Size = New System.Drawing.Size(52, 20)
    Me.idx6.TabIndex = 20
    '
    'idx5
    '
    Me.idx5.AcceptsReturn = True
    Me.idx5.BackColor = System.Drawing.SystemColors.Window
    Me.idx5.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx5.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx5.Location = New System.Drawing.Point(208, 121)
    Me.idx5.MaxLength = 0
    Me.idx5.Name = "idx5"
    Me.idx5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx5.Size = New System.Drawing.Size(52, 20)
    Me.idx5.TabIndex = 19
    '
    'idx4
    '
    Me.idx4.AcceptsReturn = True
    Me.idx4.BackColor = System.Drawing.SystemColors.Window
    Me.idx4.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx4.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx4.Location = New System.Drawing.Point(208, 100)
    Me.idx4.MaxLength = 0
    Me.idx4.Name = "idx4"
    Me.idx4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx4.Size = New System.Drawing.Size(52, 20)
    Me.idx4.TabIndex = 18
    '
    'idx3
    '
    Me.idx3.AcceptsReturn = True
    Me.idx3.BackColor = System.Drawing.SystemColors.Window
    Me.idx3.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx3.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx3.Location = New System.Drawing.Point(208, 79)
    Me.idx3.MaxLength = 0
    Me.idx3.Name = "idx3"
    Me.idx3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx3.Size = New System.Drawing.Size(52, 20)
    Me.idx3.TabIndex = 17
    '
    'idx2
    '
    Me.idx2.AcceptsReturn = True
    Me.idx2.BackColor = System.Drawing.SystemColors.Window
    Me.idx2.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.idx2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.idx2.ForeColor = System.Drawing.SystemColors.WindowText
    Me.idx2.Location = New System.Drawing.Point(208, 58)
    Me.idx2.MaxLength = 0
    Me.idx2.Name = "idx2"
    Me.idx2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.idx2.Size = New System.Drawing.Size(52, 20)
    Me.idx2.TabIndex = 16
    '
    'IPDX
    '
    Me.IPDX.AcceptsReturn = True
    Me.IPDX.BackColor = System.Drawing.SystemColors.Window
    Me.IPDX.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.IPDX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.IPDX.ForeColor = System.Drawing.SystemColors.WindowText
    Me.IPDX.Location = New System.Drawing.Point(208, 37)
    Me.IPDX.MaxLength = 0
    Me.IPDX.Name = "IPDX"
    Me.IPDX.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.IPDX.Size = New System.Drawing.Size(52, 20)
    Me.IPDX.TabIndex = 15
    '
    'Label11
    '
    Me.Label11.BackColor = System.Drawing.SystemColors.Control
    Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label11.Location = New System.Drawing.Point(160, 226)
    Me.Label11.Name = "Label11"
    Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label11.Size = New System.Drawing.Size(49, 19)
    Me.Label11.TabIndex = 120
    Me.Label11.Text = "DX10"
    '
    'Label21
    '
    Me.Label21.BackColor = System.Drawing.SystemColors.Control
    Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label21.Location = New System.Drawing.Point(160, 205)
    Me.Label21.Name = "Label21"
    Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label21.Size = New System.Drawing.Size(49, 19)
    Me.Label21.TabIndex = 119
    Me.Label21.Text = "DX9"
    '
    'Label22
    '
    Me.Label22.BackColor = System.Drawing.SystemColors.Control
    Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label22.Location = New System.Drawing.Point(160, 184)
    Me.Label22.Name = "Label22"
    Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label22.Size = New System.Drawing.Size(49, 19)
    Me.Label22.TabIndex = 118
    Me.Label22.Text = "DX8"
    '
    'Label24
    '
    Me.Label24.BackColor = System.Drawing.SystemColors.Control
    Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label24.Location = New System.Drawing.Point(160, 163)
    Me.Label24.Name = "Label24"
    Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label24.Size = New System.Drawing.Size(49, 19)
    Me.Label24.TabIndex = 117
    Me.Label24.Text = "DX7"
    '
    'Label25
    '
    Me.Label25.BackColor = System.Drawing.SystemColors.Control
    Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label25.Location = New System.Drawing.Point(160, 142)
    Me.Label25.Name = "Label25"
    Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label25.Size = New System.Drawing.Size(49, 19)
    Me.Label25.TabIndex = 116
    Me.Label25.Text = "DX6"
    '
    'Label26
    '
    Me.Label26.BackColor = System.Drawing.SystemColors.Control
    Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label26.Location = New System.Drawing.Point(160, 121)
    Me.Label26.Name = "Label26"
    Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label26.Size = New System.Drawing.Size(49, 19)
    Me.Label26.TabIndex = 115
    Me.Label26.Text = "DX5"
    '
    'Label27
    '
    Me.Label27.BackColor = System.Drawing.SystemColors.Control
    Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label27.Location = New System.Drawing.Point(160, 100)
    Me.Label27.Name = "Label27"
    Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label27.Size = New System.Drawing.Size(49, 19)
    Me.Label27.TabIndex = 114
    Me.Label27.Text = "DX4"
    '
    'Label28
    '
    Me.Label28.BackColor = System.Drawing.SystemColors.Control
    Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label28.Location = New System.Drawing.Point(160, 79)
    Me.Label28.Name = "Label28"
    Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label28.Size = New System.Drawing.Size(49, 19)
    Me.Label28.TabIndex = 113
    Me.Label28.Text = "DX3"
    '
    'Label29
    '
    Me.Label29.BackColor = System.Drawing.SystemColors.Control
    Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label29.Location = New System.Drawing.Point(160, 58)
    Me.Label29.Name = "Label29"
    Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label29.Size = New System.Drawing.Size(49, 19)
    Me.Label29.TabIndex = 112
    Me.Label29.Text = "DX2"
    '
    'Label30
    '
    Me.Label30.BackColor = System.Drawing.SystemColors.Control
    Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label30.Location = New System.Drawing.Point(160, 37)
    Me.Label30.Name = "Label30"
    Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label30.Size = New System.Drawing.Size(49, 19)
    Me.Label30.TabIndex = 111
    Me.Label30.Text = "PDX"
    '
    'WageIndex
    '
    Me.WageIndex.AcceptsReturn = True
    Me.WageIndex.BackColor = System.Drawing.SystemColors.Window
    Me.WageIndex.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.WageIndex.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.WageIndex.ForeColor = System.Drawing.SystemColors.WindowText
    Me.WageIndex.Location = New System.Drawing.Point(106, 521)
    Me.WageIndex.MaxLength = 0
    Me.WageIndex.Name = "WageIndex"
    Me.WageIndex.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.WageIndex.Size = New System.Drawing.Size(65, 20)
    Me.WageIndex.TabIndex = 123
    Me.WageIndex.TabStop = false
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.SystemColors.Control
    Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label5.Location = New System.Drawing.Point(13, 521)
    Me.Label5.Name = "Label5"
    Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label5.Size = New System.Drawing.Size(90, 19)
    Me.Label5.TabIndex = 124
    Me.Label5.Text = "Wage Index"
    '
    'Sessions
    '
    Me.Sessions.AcceptsReturn = True
    Me.Sessions.BackColor = System.Drawing.SystemColors.Window
    Me.Sessions.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Sessions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Sessions.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Sessions.Location = New System.Drawing.Point(78, 142)
    Me.Sessions.MaxLength = 0
    Me.Sessions.Name = "Sessions"
    Me.Sessions.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Sessions.Size = New System.Drawing.Size(65, 20)
    Me.Sessions.TabIndex = 6
    '
    'Height
    '
    Me.Height.AcceptsReturn = True
    Me.Height.BackColor = System.Drawing.SystemColors.Window
    Me.Height.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Height.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Height.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Height.Location = New System.Drawing.Point(78, 58)
    Me.Height.MaxLength = 0
    Me.Height.Name = "Height"
    Me.Height.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Height.Size = New System.Drawing.Size(65, 20)
    Me.Height.TabIndex = 2
    '
    'Label6
    '
    Me.Label6.BackColor = System.Drawing.SystemColors.Control
    Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label6.Location = New System.Drawing.Point(16, 142)
    Me.Label6.Name = "Label6"
    Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label6.Size = New System.Drawing.Size(65, 20)
    Me.Label6.TabIndex = 128
    Me.Label6.Text = "#Sessions"
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.SystemColors.Control
    Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label7.Location = New System.Drawing.Point(16, 58)
    Me.Label7.Name = "Label7"
    Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label7.Size = New System.Drawing.Size(65, 20)
    Me.Label7.TabIndex = 127
    Me.Label7.Text = "Height"
    '
    'LineDate
    '
    Me.LineDate.AcceptsReturn = True
    Me.LineDate.BackColor = System.Drawing.SystemColors.Window
    Me.LineDate.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.LineDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LineDate.ForeColor = System.Drawing.SystemColors.WindowText
    Me.LineDate.Location = New System.Drawing.Point(78, 184)
    Me.LineDate.MaxLength = 0
    Me.LineDate.Name = "LineDate"
    Me.LineDate.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.LineDate.Size = New System.Drawing.Size(65, 20)
    Me.LineDate.TabIndex = 8
    '
    'Weight
    '
    Me.Weight.AcceptsReturn = True
    Me.Weight.BackColor = System.Drawing.SystemColors.Window
    Me.Weight.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Weight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Weight.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Weight.Location = New System.Drawing.Point(78, 79)
    Me.Weight.MaxLength = 0
    Me.Weight.Name = "Weight"
    Me.Weight.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Weight.Size = New System.Drawing.Size(65, 20)
    Me.Weight.TabIndex = 3
    '
    'Label9
    '
    Me.Label9.BackColor = System.Drawing.SystemColors.Control
    Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label9.Location = New System.Drawing.Point(16, 184)
    Me.Label9.Name = "Label9"
    Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label9.Size = New System.Drawing.Size(65, 20)
    Me.Label9.TabIndex = 132
    Me.Label9.Text = "Line Date"
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.SystemColors.Control
    Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label10.Location = New System.Drawing.Point(16, 79)
    Me.Label10.Name = "Label10"
    Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label10.Size = New System.Drawing.Size(65, 20)
    Me.Label10.TabIndex = 131
    Me.Label10.Text = "Weight"
    '
    'OnsetDate
    '
    Me.OnsetDate.AcceptsReturn = True
    Me.OnsetDate.BackColor = System.Drawing.SystemColors.Window
    Me.OnsetDate.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.OnsetDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OnsetDate.ForeColor = System.Drawing.SystemColors.WindowText
    Me.OnsetDate.Location = New System.Drawing.Point(78, 163)
    Me.OnsetDate.MaxLength = 0
    Me.OnsetDate.Name = "OnsetDate"
    Me.OnsetDate.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OnsetDate.Size = New System.Drawing.Size(65, 20)
    Me.OnsetDate.TabIndex = 7
    '
    'RevCode
    '
    Me.RevCode.AcceptsReturn = True
    Me.RevCode.BackColor = System.Drawing.SystemColors.Window
    Me.RevCode.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.RevCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.RevCode.ForeColor = System.Drawing.SystemColors.WindowText
    Me.RevCode.Location = New System.Drawing.Point(78, 100)
    Me.RevCode.MaxLength = 0
    Me.RevCode.Name = "RevCode"
    Me.RevCode.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.RevCode.Size = New System.Drawing.Size(65, 20)
    Me.RevCode.TabIndex = 4
    '
    'Label12
    '
    Me.Label12.BackColor = System.Drawing.SystemColors.Control
    Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label12.Location = New System.Drawing.Point(16, 163)
    Me.Label12.Name = "Label12"
    Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label12.Size = New System.Drawing.Size(65, 20)
    Me.Label12.TabIndex = 136
    Me.Label12.Text = "Onset Date"
    '
    'Label13
    '
    Me.Label13.BackColor = System.Drawing.SystemColors.Control
    Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label13.Location = New System.Drawing.Point(16, 100)
    Me.Label13.Name = "Label13"
    Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label13.Size = New System.Drawing.Size(65, 20)
    Me.Label13.TabIndex = 135
    Me.Label13.Text = "Rev Code"
    '
    'OutlierAmt
    '
    Me.OutlierAmt.AcceptsReturn = True
    Me.OutlierAmt.BackColor = System.Drawing.SystemColors.Window
    Me.OutlierAmt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.OutlierAmt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OutlierAmt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.OutlierAmt.Location = New System.Drawing.Point(78, 226)
    Me.OutlierAmt.MaxLength = 0
    Me.OutlierAmt.Name = "OutlierAmt"
    Me.OutlierAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OutlierAmt.Size = New System.Drawing.Size(65, 20)
    Me.OutlierAmt.TabIndex = 10
    '
    'CondCode
    '
    Me.CondCode.AcceptsReturn = True
    Me.CondCode.BackColor = System.Drawing.SystemColors.Window
    Me.CondCode.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CondCode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CondCode.ForeColor = System.Drawing.SystemColors.WindowText
    Me.CondCode.Location = New System.Drawing.Point(78, 121)
    Me.CondCode.MaxLength = 0
    Me.CondCode.Name = "CondCode"
    Me.CondCode.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.CondCode.Size = New System.Drawing.Size(65, 20)
    Me.CondCode.TabIndex = 5
    '
    'Label14
    '
    Me.Label14.BackColor = System.Drawing.SystemColors.Control
    Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label14.Location = New System.Drawing.Point(16, 226)
    Me.Label14.Name = "Label14"
    Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label14.Size = New System.Drawing.Size(65, 20)
    Me.Label14.TabIndex = 140
    Me.Label14.Text = "Outlier $"
    '
    'Label15
    '
    Me.Label15.BackColor = System.Drawing.SystemColors.Control
    Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label15.Location = New System.Drawing.Point(16, 121)
    Me.Label15.Name = "Label15"
    Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label15.Size = New System.Drawing.Size(65, 20)
    Me.Label15.TabIndex = 139
    Me.Label15.Text = "Cond Code"
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.SystemColors.Control
    Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(14, 335)
    Me.Label2.Name = "Label2"
    Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label2.Size = New System.Drawing.Size(90, 23)
    Me.Label2.TabIndex = 141
    Me.Label2.Text = "Results:"
    '
    'oPPSAmt
    '
    Me.oPPSAmt.AcceptsReturn = True
    Me.oPPSAmt.BackColor = System.Drawing.SystemColors.Window
    Me.oPPSAmt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.oPPSAmt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.oPPSAmt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.oPPSAmt.Location = New System.Drawing.Point(107, 408)
    Me.oPPSAmt.MaxLength = 0
    Me.oPPSAmt.Name = "oPPSAmt"
    Me.oPPSAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.oPPSAmt.Size = New System.Drawing.Size(65, 20)
    Me.oPPSAmt.TabIndex = 142
    Me.oPPSAmt.TabStop = false
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.SystemColors.Control
    Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(14, 408)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(90, 23)
    Me.Label3.TabIndex = 143
    Me.Label3.Text = "PPS Amt"
    '
    'oCompAmt
    '
    Me.oCompAmt.AcceptsReturn = True
    Me.oCompAmt.BackColor = System.Drawing.SystemColors.Window
    Me.oCompAmt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.oCompAmt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.oCompAmt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.oCompAmt.Location = New System.Drawing.Point(107, 427)
    Me.oCompAmt.MaxLength = 0
    Me.oCompAmt.Name = "oCompAmt"
    Me.oCompAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.oCompAmt.Size = New System.Drawing.Size(65, 20)
    Me.oCompAmt.TabIndex = 144
    Me.oCompAmt.TabStop = false
    '
    'Label16
    '
    Me.Label16.BackColor = System.Drawing.SystemColors.Control
    Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label16.Location = New System.Drawing.Point(14, 427)
    Me.Label16.Name = "Label16"
    Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label16.Size = New System.Drawing.Size(90, 23)
    Me.Label16.TabIndex = 145
    Me.Label16.Text = "Comp Amt"
    '
    'oOutlierAmt
    '
    Me.oOutlierAmt.AcceptsReturn = True
    Me.oOutlierAmt.BackColor = System.Drawing.SystemColors.Window
    Me.oOutlierAmt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.oOutlierAmt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.oOutlierAmt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.oOutlierAmt.Location = New System.Drawing.Point(107, 446)
    Me.oOutlierAmt.MaxLength = 0
    Me.oOutlierAmt.Name = "oOutlierAmt"
    Me.oOutlierAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.oOutlierAmt.Size = New System.Drawing.Size(65, 20)
    Me.oOutlierAmt.TabIndex = 146
    Me.oOutlierAmt.TabStop = false
    '
    'Label17
    '
    Me.Label17.BackColor = System.Drawing.SystemColors.Control
    Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label17.Location = New System.Drawing.Point(14, 446)
    Me.Label17.Name = "Label17"
    Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label17.Size = New System.Drawing.Size(90, 19)
    Me.Label17.TabIndex = 147
    Me.Label17.Text = "Outlier Amt"
    '
    'ThruDate
    '
    Me.ThruDate.AcceptsReturn = True
    Me.ThruDate.BackColor = System.Drawing.SystemColors.Window
    Me.ThruDate.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.ThruDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ThruDate.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ThruDate.Location = New System.Drawing.Point(78, 205)
    Me.ThruDate.MaxLength = 0
    Me.ThruDate.Name = "ThruDate"
    Me.ThruDate.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ThruDate.Size = New System.Drawing.Size(65, 20)
    Me.ThruDate.TabIndex = 9
    '
    'Label18
    '
    Me.Label18.BackColor = System.Drawing.SystemColors.Control
    Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label18.Location = New System.Drawing.Point(16, 205)
    Me.Label18.Name = "Label18"
    Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label18.Size = New System.Drawing.Size(65, 20)
    Me.Label18.TabIndex = 149
    Me.Label18.Text = "Thru Date"
    '
    'QuitCommand
    '
    Me.QuitCommand.BackColor = System.Drawing.SystemColors.Control
    Me.QuitCommand.Cursor = System.Windows.Forms.Cursors.Default
    Me.QuitCommand.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.QuitCommand.ForeColor = System.Drawing.SystemColors.ControlText
    Me.QuitCommand.Location = New System.Drawing.Point(342, 385)
    Me.QuitCommand.Name = "QuitCommand"
    Me.QuitCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.QuitCommand.Size = New System.Drawing.Size(125, 33)
    Me.QuitCommand.TabIndex = 35
    Me.QuitCommand.Text = "Quit"
    Me.QuitCommand.UseVisualStyleBackColor = false
    '
    'Comorbidities
    '
    Me.Comorbidities.AcceptsReturn = True
    Me.Comorbidities.BackColor = System.Drawing.SystemColors.Window
    Me.Comorbidities.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Comorbidities.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Comorbidities.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Comorbidities.Location = New System.Drawing.Point(107, 360)
    Me.Comorbidities.MaxLength = 0
    Me.Comorbidities.Name = "Comorbidities"
    Me.Comorbidities.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Comorbidities.Size = New System.Drawing.Size(65, 20)
    Me.Comorbidities.TabIndex = 151
    Me.Comorbidities.TabStop = false
    '
    'Label19
    '
    Me.Label19.BackColor = System.Drawing.SystemColors.Control
    Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label19.Location = New System.Drawing.Point(14, 360)
    Me.Label19.Name = "Label19"
    Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label19.Size = New System.Drawing.Size(90, 23)
    Me.Label19.TabIndex = 152
    Me.Label19.Text = "Comorbidities:"
    '
    'TDrugAmt
    '
    Me.TDrugAmt.AcceptsReturn = True
    Me.TDrugAmt.BackColor = System.Drawing.SystemColors.Window
    Me.TDrugAmt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TDrugAmt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TDrugAmt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TDrugAmt.Location = New System.Drawing.Point(136, 249)
    Me.TDrugAmt.MaxLength = 0
    Me.TDrugAmt.Name = "TDrugAmt"
    Me.TDrugAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TDrugAmt.Size = New System.Drawing.Size(65, 20)
    Me.TDrugAmt.TabIndex = 11
    '
    'Label31
    '
    Me.Label31.BackColor = System.Drawing.SystemColors.Control
    Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label31.Location = New System.Drawing.Point(16, 249)
    Me.Label31.Name = "Label31"
    Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label31.Size = New System.Drawing.Size(114, 20)
    Me.Label31.TabIndex = 154
    Me.Label31.Text = "Drug $  (TDAPA)"
    '
    'CFactor
    '
    Me.CFactor.AcceptsReturn = True
    Me.CFactor.BackColor = System.Drawing.SystemColors.Window
    Me.CFactor.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.CFactor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CFactor.ForeColor = System.Drawing.SystemColors.WindowText
    Me.CFactor.Location = New System.Drawing.Point(107, 379)
    Me.CFactor.MaxLength = 0
    Me.CFactor.Name = "CFactor"
    Me.CFactor.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.CFactor.Size = New System.Drawing.Size(65, 20)
    Me.CFactor.TabIndex = 155
    Me.CFactor.TabStop = false
    '
    'Label32
    '
    Me.Label32.BackColor = System.Drawing.SystemColors.Control
    Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label32.Location = New System.Drawing.Point(14, 379)
    Me.Label32.Name = "Label32"
    Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label32.Size = New System.Drawing.Size(90, 23)
    Me.Label32.TabIndex = 156
    Me.Label32.Text = "Comorb Factor:"
    '
    'TSuppliesAmt
    '
    Me.TSuppliesAmt.AcceptsReturn = True
    Me.TSuppliesAmt.BackColor = System.Drawing.SystemColors.Window
    Me.TSuppliesAmt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TSuppliesAmt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TSuppliesAmt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TSuppliesAmt.Location = New System.Drawing.Point(136, 272)
    Me.TSuppliesAmt.MaxLength = 0
    Me.TSuppliesAmt.Name = "TSuppliesAmt"
    Me.TSuppliesAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TSuppliesAmt.Size = New System.Drawing.Size(65, 20)
    Me.TSuppliesAmt.TabIndex = 12
    '
    'Label33
    '
    Me.Label33.BackColor = System.Drawing.SystemColors.Control
    Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label33.Location = New System.Drawing.Point(16, 272)
    Me.Label33.Name = "Label33"
    Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label33.Size = New System.Drawing.Size(114, 20)
    Me.Label33.TabIndex = 158
    Me.Label33.Text = "Supplies $  (TPNIES)"
    '
    'TCRAAmt
    '
    Me.TCRAAmt.AcceptsReturn = True
    Me.TCRAAmt.BackColor = System.Drawing.SystemColors.Window
    Me.TCRAAmt.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TCRAAmt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TCRAAmt.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TCRAAmt.Location = New System.Drawing.Point(136, 295)
    Me.TCRAAmt.MaxLength = 0
    Me.TCRAAmt.Name = "TCRAAmt"
    Me.TCRAAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TCRAAmt.Size = New System.Drawing.Size(65, 20)
    Me.TCRAAmt.TabIndex = 13
    '
    'Label34
    '
    Me.Label34.BackColor = System.Drawing.SystemColors.Control
    Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label34.Location = New System.Drawing.Point(16, 295)
    Me.Label34.Name = "Label34"
    Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label34.Size = New System.Drawing.Size(114, 20)
    Me.Label34.TabIndex = 160
    Me.Label34.Text = "CRA TPNIES $ "
    '
    'DE
    '
    Me.AcceptButton = Me.Command2
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 14!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ClientSize = New System.Drawing.Size(495, 571)
    Me.Controls.Add(Me.TCRAAmt)
    Me.Controls.Add(Me.Label34)
    Me.Controls.Add(Me.TSuppliesAmt)
    Me.Controls.Add(Me.Label33)
    Me.Controls.Add(Me.CFactor)
    Me.Controls.Add(Me.Label32)
    Me.Controls.Add(Me.TDrugAmt)
    Me.Controls.Add(Me.Label31)
    Me.Controls.Add(Me.Comorbidities)
    Me.Controls.Add(Me.Label19)
    Me.Controls.Add(Me.QuitCommand)
    Me.Controls.Add(Me.ThruDate)
    Me.Controls.Add(Me.Label18)
    Me.Controls.Add(Me.oOutlierAmt)
    Me.Controls.Add(Me.Label17)
    Me.Controls.Add(Me.oCompAmt)
    Me.Controls.Add(Me.Label16)
    Me.Controls.Add(Me.oPPSAmt)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.OutlierAmt)
    Me.Controls.Add(Me.CondCode)
    Me.Controls.Add(Me.Label14)
    Me.Controls.Add(Me.Label15)
    Me.Controls.Add(Me.OnsetDate)
    Me.Controls.Add(Me.RevCode)
    Me.Controls.Add(Me.Label12)
    Me.Controls.Add(Me.Label13)
    Me.Controls.Add(Me.LineDate)
    Me.Controls.Add(Me.Weight)
    Me.Controls.Add(Me.Label9)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.Sessions)
    Me.Controls.Add(Me.Height)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.WageIndex)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.ICDVersion)
    Me.Controls.Add(Me.Label48)
    Me.Controls.Add(Me.idx0)
    Me.Controls.Add(Me.idx9)
    Me.Controls.Add(Me.idx8)
    Me.Controls.Add(Me.idx7)
    Me.Controls.Add(Me.idx6)
    Me.Controls.Add(Me.idx5)
    Me.Controls.Add(Me.idx4)
    Me.Controls.Add(Me.idx3)
    Me.Controls.Add(Me.idx2)
    Me.Controls.Add(Me.IPDX)
    Me.Controls.Add(Me.Label11)
    Me.Controls.Add(Me.Label21)
    Me.Controls.Add(Me.Label22)
    Me.Controls.Add(Me.Label24)
    Me.Controls.Add(Me.Label25)
    Me.Controls.Add(Me.Label26)
    Me.Controls.Add(Me.Label27)
    Me.Controls.Add(Me.Label28)
    Me.Controls.Add(Me.Label29)
    Me.Controls.Add(Me.Label30)
    Me.Controls.Add(Me.FormRetCD)
    Me.Controls.Add(Me.Frame1)
    Me.Controls.Add(Me.Text1)
    Me.Controls.Add(Me.CBSA)
    Me.Controls.Add(Me.Total)
    Me.Controls.Add(Me.Age)
    Me.Controls.Add(Me.Prov)
    Me.Controls.Add(Me.Label23)
    Me.Controls.Add(Me.Label20)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label1)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(76, 101)
    Me.MaximizeBox = false
    Me.Name = "DE"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "ESRD PRICERActive.Net User App"
    Me.Frame1.ResumeLayout(false)
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
	Friend WithEvents ICDVersion As System.Windows.Forms.ComboBox
	Public WithEvents Label48 As System.Windows.Forms.Label
	Public WithEvents idx0 As System.Windows.Forms.TextBox
	Public WithEvents idx9 As System.Windows.Forms.TextBox
	Public WithEvents idx8 As System.Windows.Forms.TextBox
	Public WithEvents idx7 As System.Windows.Forms.TextBox
	Public WithEvents idx6 As System.Windows.Forms.TextBox
	Public WithEvents idx5 As System.Windows.Forms.TextBox
	Public WithEvents idx4 As System.Windows.Forms.TextBox
	Public WithEvents idx3 As System.Windows.Forms.TextBox
	Public WithEvents idx2 As System.Windows.Forms.TextBox
	Public WithEvents IPDX As System.Windows.Forms.TextBox
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents WageIndex As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Sessions As System.Windows.Forms.TextBox
	Public WithEvents Height As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents LineDate As System.Windows.Forms.TextBox
	Public WithEvents Weight As System.Windows.Forms.TextBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents OnsetDate As System.Windows.Forms.TextBox
	Public WithEvents RevCode As System.Windows.Forms.TextBox
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents OutlierAmt As System.Windows.Forms.TextBox
	Public WithEvents CondCode As System.Windows.Forms.TextBox
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents oPPSAmt As System.Windows.Forms.TextBox
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents oCompAmt As System.Windows.Forms.TextBox
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents oOutlierAmt As System.Windows.Forms.TextBox
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents ThruDate As System.Windows.Forms.TextBox
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents QuitCommand As System.Windows.Forms.Button
	Public WithEvents Comorbidities As System.Windows.Forms.TextBox
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents TDrugAmt As System.Windows.Forms.TextBox
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents CFactor As System.Windows.Forms.TextBox
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents TSuppliesAmt As System.Windows.Forms.TextBox
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents TCRAAmt As System.Windows.Forms.TextBox
	Public WithEvents Label34 As System.Windows.Forms.Label
#End Region 
End Class
