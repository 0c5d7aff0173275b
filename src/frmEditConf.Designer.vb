<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditConf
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
	Public commOpen As System.Windows.Forms.OpenFileDialog
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditConf))
        Me.commOpen = New System.Windows.Forms.OpenFileDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.cmdXksName = New System.Windows.Forms.Button
        Me.txtDefaultXls = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.PersonalYes = New System.Windows.Forms.RadioButton
        Me.PersonalNo = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.OpQtyYes = New System.Windows.Forms.RadioButton
        Me.OpQtyNo = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GetPrinterBeforFormatYes = New System.Windows.Forms.RadioButton
        Me.GetPrinterBeforFormatNo = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.cmdSF = New System.Windows.Forms.Button
        Me.sfYes = New System.Windows.Forms.RadioButton
        Me.sfNo = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.printAfterNewOneYes = New System.Windows.Forms.RadioButton
        Me.printAfterNewOneNo = New System.Windows.Forms.RadioButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmdAdmin = New System.Windows.Forms.Button
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdXls = New System.Windows.Forms.Button
        Me.cmdPrgConf = New System.Windows.Forms.Button
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.orderAsc = New System.Windows.Forms.RadioButton
        Me.orderDesc = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmdHHHdet = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmsOpenFile = New System.Windows.Forms.Button
        Me.path = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.FileName = New System.Windows.Forms.TextBox
        Me._Frame2_0 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdGbPath = New System.Windows.Forms.Button
        Me.txtGbPath = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdxlsPath = New System.Windows.Forms.Button
        Me.txtxlsPath = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.GetPrinter = New System.Windows.Forms.Button
        Me.txtPrinterName = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.BarcodeSugCombo = New System.Windows.Forms.ComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.OpAutoPrintNo = New System.Windows.Forms.RadioButton
        Me.OpAutoPrintYes = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.txtLogo2 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.txtLogo3 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmdXlsConstantName = New System.Windows.Forms.Button
        Me.txtXlsConstantName = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboFirstScreen = New System.Windows.Forms.ComboBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtNumeratorPrefix = New System.Windows.Forms.TextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Radio90d = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.Radio0d = New System.Windows.Forms.RadioButton
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtDefaultJob = New System.Windows.Forms.TextBox
        Me.cmdRdpName = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me._Frame2_0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(13, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(898, 28)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "עדכון קובץ תצורה"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox9.Controls.Add(Me.Button4)
        Me.GroupBox9.Controls.Add(Me.cmdXksName)
        Me.GroupBox9.Controls.Add(Me.txtDefaultXls)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox9.Location = New System.Drawing.Point(700, 324)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox9.Size = New System.Drawing.Size(211, 92)
        Me.GroupBox9.TabIndex = 51
        Me.GroupBox9.TabStop = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button4.Location = New System.Drawing.Point(51, 30)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button4.Size = New System.Drawing.Size(39, 24)
        Me.Button4.TabIndex = 10
        Me.Button4.Text = "ללא"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button4.UseVisualStyleBackColor = False
        '
        'cmdXksName
        '
        Me.cmdXksName.BackColor = System.Drawing.SystemColors.Control
        Me.cmdXksName.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdXksName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdXksName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdXksName.Location = New System.Drawing.Point(8, 30)
        Me.cmdXksName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdXksName.Name = "cmdXksName"
        Me.cmdXksName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdXksName.Size = New System.Drawing.Size(39, 24)
        Me.cmdXksName.TabIndex = 9
        Me.cmdXksName.Text = "עיון"
        Me.cmdXksName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdXksName.UseVisualStyleBackColor = False
        '
        'txtDefaultXls
        '
        Me.txtDefaultXls.AcceptsReturn = True
        Me.txtDefaultXls.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDefaultXls.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDefaultXls.Enabled = False
        Me.txtDefaultXls.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtDefaultXls.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDefaultXls.Location = New System.Drawing.Point(11, 60)
        Me.txtDefaultXls.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtDefaultXls.MaxLength = 0
        Me.txtDefaultXls.Name = "txtDefaultXls"
        Me.txtDefaultXls.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDefaultXls.Size = New System.Drawing.Size(194, 25)
        Me.txtDefaultXls.TabIndex = 6
        Me.txtDefaultXls.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(11, 8)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(194, 22)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "מבנה אקסל-ברירת מחדל"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox11.Controls.Add(Me.PersonalYes)
        Me.GroupBox11.Controls.Add(Me.PersonalNo)
        Me.GroupBox11.Controls.Add(Me.Label13)
        Me.GroupBox11.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(702, 43)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox11.Size = New System.Drawing.Size(209, 92)
        Me.GroupBox11.TabIndex = 50
        Me.GroupBox11.TabStop = False
        '
        'PersonalYes
        '
        Me.PersonalYes.AutoSize = True
        Me.PersonalYes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PersonalYes.Location = New System.Drawing.Point(91, 52)
        Me.PersonalYes.Name = "PersonalYes"
        Me.PersonalYes.Size = New System.Drawing.Size(36, 20)
        Me.PersonalYes.TabIndex = 14
        Me.PersonalYes.TabStop = True
        Me.PersonalYes.Text = "כן"
        Me.PersonalYes.UseVisualStyleBackColor = True
        '
        'PersonalNo
        '
        Me.PersonalNo.AutoSize = True
        Me.PersonalNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PersonalNo.Location = New System.Drawing.Point(32, 52)
        Me.PersonalNo.Name = "PersonalNo"
        Me.PersonalNo.Size = New System.Drawing.Size(40, 20)
        Me.PersonalNo.TabIndex = 13
        Me.PersonalNo.TabStop = True
        Me.PersonalNo.Text = "לא"
        Me.PersonalNo.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(84, 16)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(119, 20)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "התאמה אישית"
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox12.Controls.Add(Me.OpQtyYes)
        Me.GroupBox12.Controls.Add(Me.OpQtyNo)
        Me.GroupBox12.Controls.Add(Me.Label14)
        Me.GroupBox12.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(702, 204)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox12.Size = New System.Drawing.Size(209, 53)
        Me.GroupBox12.TabIndex = 53
        Me.GroupBox12.TabStop = False
        '
        'OpQtyYes
        '
        Me.OpQtyYes.AutoSize = True
        Me.OpQtyYes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.OpQtyYes.Location = New System.Drawing.Point(91, 29)
        Me.OpQtyYes.Name = "OpQtyYes"
        Me.OpQtyYes.Size = New System.Drawing.Size(36, 20)
        Me.OpQtyYes.TabIndex = 14
        Me.OpQtyYes.TabStop = True
        Me.OpQtyYes.Text = "כן"
        Me.OpQtyYes.UseVisualStyleBackColor = True
        '
        'OpQtyNo
        '
        Me.OpQtyNo.AutoSize = True
        Me.OpQtyNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.OpQtyNo.Location = New System.Drawing.Point(32, 29)
        Me.OpQtyNo.Name = "OpQtyNo"
        Me.OpQtyNo.Size = New System.Drawing.Size(40, 20)
        Me.OpQtyNo.TabIndex = 13
        Me.OpQtyNo.TabStop = True
        Me.OpQtyNo.Text = "לא"
        Me.OpQtyNo.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(45, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(158, 20)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "הדפסה לפי כמות (תעודה)"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox13.Controls.Add(Me.GetPrinterBeforFormatYes)
        Me.GroupBox13.Controls.Add(Me.GetPrinterBeforFormatNo)
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox13.Location = New System.Drawing.Point(702, 143)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox13.Size = New System.Drawing.Size(209, 53)
        Me.GroupBox13.TabIndex = 54
        Me.GroupBox13.TabStop = False
        '
        'GetPrinterBeforFormatYes
        '
        Me.GetPrinterBeforFormatYes.AutoSize = True
        Me.GetPrinterBeforFormatYes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GetPrinterBeforFormatYes.Location = New System.Drawing.Point(91, 28)
        Me.GetPrinterBeforFormatYes.Name = "GetPrinterBeforFormatYes"
        Me.GetPrinterBeforFormatYes.Size = New System.Drawing.Size(36, 20)
        Me.GetPrinterBeforFormatYes.TabIndex = 14
        Me.GetPrinterBeforFormatYes.TabStop = True
        Me.GetPrinterBeforFormatYes.Text = "כן"
        Me.GetPrinterBeforFormatYes.UseVisualStyleBackColor = True
        '
        'GetPrinterBeforFormatNo
        '
        Me.GetPrinterBeforFormatNo.AutoSize = True
        Me.GetPrinterBeforFormatNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GetPrinterBeforFormatNo.Location = New System.Drawing.Point(32, 28)
        Me.GetPrinterBeforFormatNo.Name = "GetPrinterBeforFormatNo"
        Me.GetPrinterBeforFormatNo.Size = New System.Drawing.Size(40, 20)
        Me.GetPrinterBeforFormatNo.TabIndex = 13
        Me.GetPrinterBeforFormatNo.TabStop = True
        Me.GetPrinterBeforFormatNo.Text = "לא"
        Me.GetPrinterBeforFormatNo.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(45, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(158, 20)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "בחירת מדפסת לפי פורמט"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox14.Controls.Add(Me.cmdSF)
        Me.GroupBox14.Controls.Add(Me.sfYes)
        Me.GroupBox14.Controls.Add(Me.sfNo)
        Me.GroupBox14.Controls.Add(Me.Label16)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox14.Location = New System.Drawing.Point(702, 262)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox14.Size = New System.Drawing.Size(209, 53)
        Me.GroupBox14.TabIndex = 55
        Me.GroupBox14.TabStop = False
        '
        'cmdSF
        '
        Me.cmdSF.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSF.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSF.Enabled = False
        Me.cmdSF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdSF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSF.Location = New System.Drawing.Point(9, 26)
        Me.cmdSF.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdSF.Name = "cmdSF"
        Me.cmdSF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdSF.Size = New System.Drawing.Size(69, 24)
        Me.cmdSF.TabIndex = 15
        Me.cmdSF.Text = "פירוט"
        Me.cmdSF.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSF.UseVisualStyleBackColor = False
        '
        'sfYes
        '
        Me.sfYes.AutoSize = True
        Me.sfYes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.sfYes.Location = New System.Drawing.Point(114, 27)
        Me.sfYes.Name = "sfYes"
        Me.sfYes.Size = New System.Drawing.Size(36, 20)
        Me.sfYes.TabIndex = 14
        Me.sfYes.TabStop = True
        Me.sfYes.Text = "כן"
        Me.sfYes.UseVisualStyleBackColor = True
        '
        'sfNo
        '
        Me.sfNo.AutoSize = True
        Me.sfNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.sfNo.Location = New System.Drawing.Point(160, 28)
        Me.sfNo.Name = "sfNo"
        Me.sfNo.Size = New System.Drawing.Size(40, 20)
        Me.sfNo.TabIndex = 13
        Me.sfNo.TabStop = True
        Me.sfNo.Text = "לא"
        Me.sfNo.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(45, 8)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(158, 20)
        Me.Label16.TabIndex = 12
        Me.Label16.Text = "תנאי שדות מיוחדים באקסל"
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox15.Controls.Add(Me.printAfterNewOneYes)
        Me.GroupBox15.Controls.Add(Me.printAfterNewOneNo)
        Me.GroupBox15.Controls.Add(Me.Label18)
        Me.GroupBox15.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox15.Location = New System.Drawing.Point(702, 422)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox15.Size = New System.Drawing.Size(209, 53)
        Me.GroupBox15.TabIndex = 56
        Me.GroupBox15.TabStop = False
        '
        'printAfterNewOneYes
        '
        Me.printAfterNewOneYes.AutoSize = True
        Me.printAfterNewOneYes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.printAfterNewOneYes.Location = New System.Drawing.Point(135, 27)
        Me.printAfterNewOneYes.Name = "printAfterNewOneYes"
        Me.printAfterNewOneYes.Size = New System.Drawing.Size(65, 20)
        Me.printAfterNewOneYes.TabIndex = 14
        Me.printAfterNewOneYes.TabStop = True
        Me.printAfterNewOneYes.Text = "הדפסה"
        Me.printAfterNewOneYes.UseVisualStyleBackColor = True
        '
        'printAfterNewOneNo
        '
        Me.printAfterNewOneNo.AutoSize = True
        Me.printAfterNewOneNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.printAfterNewOneNo.Location = New System.Drawing.Point(45, 27)
        Me.printAfterNewOneNo.Name = "printAfterNewOneNo"
        Me.printAfterNewOneNo.Size = New System.Drawing.Size(82, 20)
        Me.printAfterNewOneNo.TabIndex = 13
        Me.printAfterNewOneNo.TabStop = True
        Me.printAfterNewOneNo.Text = "פריט נוסף"
        Me.printAfterNewOneNo.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(45, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(158, 20)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "לאחר פתיחת פריט חדש"
        '
        'cmdAdmin
        '
        Me.cmdAdmin.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAdmin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdAdmin.Image = My.Resources.Resources.user5_16x16
        Me.cmdAdmin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAdmin.Location = New System.Drawing.Point(502, 503)
        Me.cmdAdmin.Name = "cmdAdmin"
        Me.cmdAdmin.Size = New System.Drawing.Size(94, 31)
        Me.cmdAdmin.TabIndex = 58
        Me.cmdAdmin.Text = " אחראי "
        Me.cmdAdmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAdmin.UseVisualStyleBackColor = False
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdOk.Image = My.Resources.Resources.cmdOk_Image
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(109, 503)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(95, 31)
        Me.cmdOk.TabIndex = 47
        Me.cmdOk.Text = "    אישור  "
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdCancel.Image = My.Resources.Resources.cancel
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.Location = New System.Drawing.Point(8, 503)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(95, 31)
        Me.cmdCancel.TabIndex = 46
        Me.cmdCancel.Text = "ביטול"
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdXls
        '
        Me.cmdXls.BackColor = System.Drawing.SystemColors.Control
        Me.cmdXls.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdXls.Image = My.Resources.Resources.xls_24X24
        Me.cmdXls.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdXls.Location = New System.Drawing.Point(362, 503)
        Me.cmdXls.Name = "cmdXls"
        Me.cmdXls.Size = New System.Drawing.Size(134, 31)
        Me.cmdXls.TabIndex = 45
        Me.cmdXls.Text = "הגדרות לאקסל"
        Me.cmdXls.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdXls.UseVisualStyleBackColor = False
        '
        'cmdPrgConf
        '
        Me.cmdPrgConf.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrgConf.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdPrgConf.Image = CType(resources.GetObject("cmdPrgConf.Image"), System.Drawing.Image)
        Me.cmdPrgConf.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrgConf.Location = New System.Drawing.Point(602, 503)
        Me.cmdPrgConf.Name = "cmdPrgConf"
        Me.cmdPrgConf.Size = New System.Drawing.Size(94, 31)
        Me.cmdPrgConf.TabIndex = 26
        Me.cmdPrgConf.Text = "     תחזוקה"
        Me.cmdPrgConf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrgConf.UseVisualStyleBackColor = False
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox19.Controls.Add(Me.orderAsc)
        Me.GroupBox19.Controls.Add(Me.orderDesc)
        Me.GroupBox19.Controls.Add(Me.Label22)
        Me.GroupBox19.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox19.Location = New System.Drawing.Point(702, 481)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox19.Size = New System.Drawing.Size(209, 53)
        Me.GroupBox19.TabIndex = 57
        Me.GroupBox19.TabStop = False
        '
        'orderAsc
        '
        Me.orderAsc.AutoSize = True
        Me.orderAsc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.orderAsc.Location = New System.Drawing.Point(135, 27)
        Me.orderAsc.Name = "orderAsc"
        Me.orderAsc.Size = New System.Drawing.Size(49, 20)
        Me.orderAsc.TabIndex = 14
        Me.orderAsc.TabStop = True
        Me.orderAsc.Text = "רגיל"
        Me.orderAsc.UseVisualStyleBackColor = True
        '
        'orderDesc
        '
        Me.orderDesc.AutoSize = True
        Me.orderDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.orderDesc.Location = New System.Drawing.Point(45, 27)
        Me.orderDesc.Name = "orderDesc"
        Me.orderDesc.Size = New System.Drawing.Size(53, 20)
        Me.orderDesc.TabIndex = 13
        Me.orderDesc.TabStop = True
        Me.orderDesc.Text = "הפוך"
        Me.orderDesc.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(45, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label22.Size = New System.Drawing.Size(158, 20)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "סדר הדפסה"
        '
        'cmdHHHdet
        '
        Me.cmdHHHdet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdHHHdet.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdHHHdet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdHHHdet.Location = New System.Drawing.Point(222, 503)
        Me.cmdHHHdet.Name = "cmdHHHdet"
        Me.cmdHHHdet.Size = New System.Drawing.Size(134, 31)
        Me.cmdHHHdet.TabIndex = 60
        Me.cmdHHHdet.Text = "הגדרות חשבשבת"
        Me.cmdHHHdet.UseVisualStyleBackColor = False
        Me.cmdHHHdet.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(7, 45)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(450, 18)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "מחיצת נתונים"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmsOpenFile
        '
        Me.cmsOpenFile.BackColor = System.Drawing.SystemColors.Control
        Me.cmsOpenFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmsOpenFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmsOpenFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmsOpenFile.Location = New System.Drawing.Point(5, 21)
        Me.cmsOpenFile.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmsOpenFile.Name = "cmsOpenFile"
        Me.cmsOpenFile.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmsOpenFile.Size = New System.Drawing.Size(39, 24)
        Me.cmsOpenFile.TabIndex = 5
        Me.cmsOpenFile.Text = "עיון"
        Me.cmsOpenFile.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmsOpenFile.UseVisualStyleBackColor = False
        '
        'path
        '
        Me.path.AcceptsReturn = True
        Me.path.BackColor = System.Drawing.SystemColors.Window
        Me.path.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.path.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.path.ForeColor = System.Drawing.SystemColors.WindowText
        Me.path.Location = New System.Drawing.Point(6, 63)
        Me.path.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.path.MaxLength = 0
        Me.path.Name = "path"
        Me.path.ReadOnly = True
        Me.path.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.path.Size = New System.Drawing.Size(448, 22)
        Me.path.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(49, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(407, 17)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "קובץ נתונים"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FileName
        '
        Me.FileName.AcceptsReturn = True
        Me.FileName.BackColor = System.Drawing.SystemColors.Window
        Me.FileName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FileName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.FileName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FileName.Location = New System.Drawing.Point(49, 22)
        Me.FileName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.FileName.MaxLength = 0
        Me.FileName.Name = "FileName"
        Me.FileName.ReadOnly = True
        Me.FileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FileName.Size = New System.Drawing.Size(404, 22)
        Me.FileName.TabIndex = 4
        '
        '_Frame2_0
        '
        Me._Frame2_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Frame2_0.Controls.Add(Me.FileName)
        Me._Frame2_0.Controls.Add(Me.Label3)
        Me._Frame2_0.Controls.Add(Me.path)
        Me._Frame2_0.Controls.Add(Me.cmsOpenFile)
        Me._Frame2_0.Controls.Add(Me.Label2)
        Me._Frame2_0.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me._Frame2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Frame2_0.Location = New System.Drawing.Point(13, 43)
        Me._Frame2_0.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me._Frame2_0.Name = "_Frame2_0"
        Me._Frame2_0.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me._Frame2_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me._Frame2_0.Size = New System.Drawing.Size(466, 92)
        Me._Frame2_0.TabIndex = 3
        Me._Frame2_0.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(50, 7)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(405, 17)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "מחיצה לגיבוי"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdGbPath
        '
        Me.cmdGbPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGbPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGbPath.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdGbPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGbPath.Location = New System.Drawing.Point(7, 25)
        Me.cmdGbPath.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdGbPath.Name = "cmdGbPath"
        Me.cmdGbPath.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdGbPath.Size = New System.Drawing.Size(39, 24)
        Me.cmdGbPath.TabIndex = 5
        Me.cmdGbPath.Text = "עיון"
        Me.cmdGbPath.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdGbPath.UseVisualStyleBackColor = False
        '
        'txtGbPath
        '
        Me.txtGbPath.AcceptsReturn = True
        Me.txtGbPath.BackColor = System.Drawing.SystemColors.Window
        Me.txtGbPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGbPath.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtGbPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGbPath.Location = New System.Drawing.Point(51, 25)
        Me.txtGbPath.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtGbPath.MaxLength = 0
        Me.txtGbPath.Name = "txtGbPath"
        Me.txtGbPath.ReadOnly = True
        Me.txtGbPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGbPath.Size = New System.Drawing.Size(404, 22)
        Me.txtGbPath.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox1.Controls.Add(Me.txtGbPath)
        Me.GroupBox1.Controls.Add(Me.cmdGbPath)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(13, 143)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(466, 53)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(196, 7)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(259, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "יבוא אוטומטי - מחיצת קבצי אקסל ליעף"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdxlsPath
        '
        Me.cmdxlsPath.BackColor = System.Drawing.SystemColors.Control
        Me.cmdxlsPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdxlsPath.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdxlsPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdxlsPath.Location = New System.Drawing.Point(7, 25)
        Me.cmdxlsPath.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdxlsPath.Name = "cmdxlsPath"
        Me.cmdxlsPath.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdxlsPath.Size = New System.Drawing.Size(39, 24)
        Me.cmdxlsPath.TabIndex = 5
        Me.cmdxlsPath.Text = "עיון"
        Me.cmdxlsPath.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdxlsPath.UseVisualStyleBackColor = False
        '
        'txtxlsPath
        '
        Me.txtxlsPath.AcceptsReturn = True
        Me.txtxlsPath.BackColor = System.Drawing.SystemColors.Window
        Me.txtxlsPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtxlsPath.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtxlsPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtxlsPath.Location = New System.Drawing.Point(51, 25)
        Me.txtxlsPath.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtxlsPath.MaxLength = 0
        Me.txtxlsPath.Name = "txtxlsPath"
        Me.txtxlsPath.ReadOnly = True
        Me.txtxlsPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtxlsPath.Size = New System.Drawing.Size(404, 22)
        Me.txtxlsPath.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.txtxlsPath)
        Me.GroupBox2.Controls.Add(Me.cmdxlsPath)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(13, 204)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(466, 53)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(50, 7)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(405, 17)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "מדפסת למדבקות"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GetPrinter
        '
        Me.GetPrinter.BackColor = System.Drawing.SystemColors.Control
        Me.GetPrinter.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetPrinter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GetPrinter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetPrinter.Location = New System.Drawing.Point(7, 25)
        Me.GetPrinter.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GetPrinter.Name = "GetPrinter"
        Me.GetPrinter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GetPrinter.Size = New System.Drawing.Size(39, 24)
        Me.GetPrinter.TabIndex = 5
        Me.GetPrinter.Text = "עיון"
        Me.GetPrinter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.GetPrinter.UseVisualStyleBackColor = False
        '
        'txtPrinterName
        '
        Me.txtPrinterName.AcceptsReturn = True
        Me.txtPrinterName.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrinterName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrinterName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtPrinterName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrinterName.Location = New System.Drawing.Point(51, 25)
        Me.txtPrinterName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtPrinterName.MaxLength = 0
        Me.txtPrinterName.Name = "txtPrinterName"
        Me.txtPrinterName.ReadOnly = True
        Me.txtPrinterName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrinterName.Size = New System.Drawing.Size(404, 22)
        Me.txtPrinterName.TabIndex = 6
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox3.Controls.Add(Me.txtPrinterName)
        Me.GroupBox3.Controls.Add(Me.GetPrinter)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(13, 262)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox3.Size = New System.Drawing.Size(466, 53)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(91, 5)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(111, 22)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "כותרת למדבקות"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.AcceptsReturn = True
        Me.txtName.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Location = New System.Drawing.Point(8, 25)
        Me.txtName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtName.MaxLength = 0
        Me.txtName.Name = "txtName"
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(194, 22)
        Me.txtName.TabIndex = 6
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.txtName)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(486, 143)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox4.Size = New System.Drawing.Size(211, 53)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(44, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label17.Size = New System.Drawing.Size(158, 20)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "ברקוד"
        '
        'BarcodeSugCombo
        '
        Me.BarcodeSugCombo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.BarcodeSugCombo.FormattingEnabled = True
        Me.BarcodeSugCombo.Items.AddRange(New Object() {"Ean-13", "Ean-13-No-Text", "CODE-39", "CODE-39-No-Text", "CODE-128", "CODE-128-No-Text", "UPCA", "UPCA-No-Text", "DataMatrix", "QR"})
        Me.BarcodeSugCombo.Location = New System.Drawing.Point(8, 24)
        Me.BarcodeSugCombo.Name = "BarcodeSugCombo"
        Me.BarcodeSugCombo.Size = New System.Drawing.Size(194, 24)
        Me.BarcodeSugCombo.TabIndex = 35
        Me.BarcodeSugCombo.Text = "CODE-39"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox5.Controls.Add(Me.BarcodeSugCombo)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(486, 262)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox5.Size = New System.Drawing.Size(211, 53)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(57, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(146, 20)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "הדפסה אוטומטית"
        '
        'OpAutoPrintNo
        '
        Me.OpAutoPrintNo.AutoSize = True
        Me.OpAutoPrintNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.OpAutoPrintNo.Location = New System.Drawing.Point(14, 28)
        Me.OpAutoPrintNo.Name = "OpAutoPrintNo"
        Me.OpAutoPrintNo.Size = New System.Drawing.Size(40, 20)
        Me.OpAutoPrintNo.TabIndex = 13
        Me.OpAutoPrintNo.TabStop = True
        Me.OpAutoPrintNo.Text = "לא"
        Me.OpAutoPrintNo.UseVisualStyleBackColor = True
        '
        'OpAutoPrintYes
        '
        Me.OpAutoPrintYes.AutoSize = True
        Me.OpAutoPrintYes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.OpAutoPrintYes.Location = New System.Drawing.Point(70, 28)
        Me.OpAutoPrintYes.Name = "OpAutoPrintYes"
        Me.OpAutoPrintYes.Size = New System.Drawing.Size(36, 20)
        Me.OpAutoPrintYes.TabIndex = 14
        Me.OpAutoPrintYes.TabStop = True
        Me.OpAutoPrintYes.Text = "כן"
        Me.OpAutoPrintYes.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox6.Controls.Add(Me.OpAutoPrintYes)
        Me.GroupBox6.Controls.Add(Me.OpAutoPrintNo)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox6.Location = New System.Drawing.Point(484, 204)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox6.Size = New System.Drawing.Size(213, 53)
        Me.GroupBox6.TabIndex = 49
        Me.GroupBox6.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(55, 8)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(144, 17)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "לוגו נוסף"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(8, 27)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button2.Size = New System.Drawing.Size(39, 24)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "עיון"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'txtLogo2
        '
        Me.txtLogo2.AcceptsReturn = True
        Me.txtLogo2.BackColor = System.Drawing.SystemColors.Window
        Me.txtLogo2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLogo2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtLogo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLogo2.Location = New System.Drawing.Point(51, 28)
        Me.txtLogo2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtLogo2.MaxLength = 0
        Me.txtLogo2.Name = "txtLogo2"
        Me.txtLogo2.ReadOnly = True
        Me.txtLogo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLogo2.Size = New System.Drawing.Size(148, 22)
        Me.txtLogo2.TabIndex = 6
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(7, 60)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button3.Size = New System.Drawing.Size(39, 24)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "עיון"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.UseVisualStyleBackColor = False
        '
        'txtLogo3
        '
        Me.txtLogo3.AcceptsReturn = True
        Me.txtLogo3.BackColor = System.Drawing.SystemColors.Window
        Me.txtLogo3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLogo3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtLogo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLogo3.Location = New System.Drawing.Point(50, 61)
        Me.txtLogo3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtLogo3.MaxLength = 0
        Me.txtLogo3.Name = "txtLogo3"
        Me.txtLogo3.ReadOnly = True
        Me.txtLogo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLogo3.Size = New System.Drawing.Size(148, 22)
        Me.txtLogo3.TabIndex = 10
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox8.Controls.Add(Me.txtLogo3)
        Me.GroupBox8.Controls.Add(Me.Button3)
        Me.GroupBox8.Controls.Add(Me.txtLogo2)
        Me.GroupBox8.Controls.Add(Me.Button2)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox8.Location = New System.Drawing.Point(486, 324)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox8.Size = New System.Drawing.Size(210, 92)
        Me.GroupBox8.TabIndex = 13
        Me.GroupBox8.TabStop = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(196, 12)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(259, 17)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "קובץ אקסל קבוע"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdXlsConstantName
        '
        Me.cmdXlsConstantName.BackColor = System.Drawing.SystemColors.Control
        Me.cmdXlsConstantName.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdXlsConstantName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdXlsConstantName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdXlsConstantName.Location = New System.Drawing.Point(8, 58)
        Me.cmdXlsConstantName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdXlsConstantName.Name = "cmdXlsConstantName"
        Me.cmdXlsConstantName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdXlsConstantName.Size = New System.Drawing.Size(39, 24)
        Me.cmdXlsConstantName.TabIndex = 5
        Me.cmdXlsConstantName.Text = "עיון"
        Me.cmdXlsConstantName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdXlsConstantName.UseVisualStyleBackColor = False
        '
        'txtXlsConstantName
        '
        Me.txtXlsConstantName.AcceptsReturn = True
        Me.txtXlsConstantName.BackColor = System.Drawing.SystemColors.Window
        Me.txtXlsConstantName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtXlsConstantName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtXlsConstantName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtXlsConstantName.Location = New System.Drawing.Point(94, 60)
        Me.txtXlsConstantName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtXlsConstantName.MaxLength = 0
        Me.txtXlsConstantName.Name = "txtXlsConstantName"
        Me.txtXlsConstantName.ReadOnly = True
        Me.txtXlsConstantName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtXlsConstantName.Size = New System.Drawing.Size(361, 22)
        Me.txtXlsConstantName.TabIndex = 6
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button5.Location = New System.Drawing.Point(51, 59)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button5.Size = New System.Drawing.Size(39, 24)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "ללא"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox10.Controls.Add(Me.Button5)
        Me.GroupBox10.Controls.Add(Me.txtXlsConstantName)
        Me.GroupBox10.Controls.Add(Me.cmdXlsConstantName)
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox10.Location = New System.Drawing.Point(13, 324)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox10.Size = New System.Drawing.Size(466, 92)
        Me.GroupBox10.TabIndex = 52
        Me.GroupBox10.TabStop = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(44, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label19.Size = New System.Drawing.Size(158, 20)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "מסך פתיחה"
        '
        'ComboFirstScreen
        '
        Me.ComboFirstScreen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.ComboFirstScreen.FormattingEnabled = True
        Me.ComboFirstScreen.Items.AddRange(New Object() {"", "ללא", "רשימה", "נומרטור"})
        Me.ComboFirstScreen.Location = New System.Drawing.Point(8, 24)
        Me.ComboFirstScreen.Name = "ComboFirstScreen"
        Me.ComboFirstScreen.Size = New System.Drawing.Size(194, 24)
        Me.ComboFirstScreen.TabIndex = 35
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox16.Controls.Add(Me.ComboFirstScreen)
        Me.GroupBox16.Controls.Add(Me.Label19)
        Me.GroupBox16.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox16.Location = New System.Drawing.Point(485, 422)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox16.Size = New System.Drawing.Size(211, 53)
        Me.GroupBox16.TabIndex = 57
        Me.GroupBox16.TabStop = False
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(66, 5)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label20.Size = New System.Drawing.Size(136, 22)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "קידומת למספור רץ"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNumeratorPrefix
        '
        Me.txtNumeratorPrefix.AcceptsReturn = True
        Me.txtNumeratorPrefix.BackColor = System.Drawing.SystemColors.Window
        Me.txtNumeratorPrefix.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNumeratorPrefix.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtNumeratorPrefix.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNumeratorPrefix.Location = New System.Drawing.Point(8, 25)
        Me.txtNumeratorPrefix.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtNumeratorPrefix.MaxLength = 0
        Me.txtNumeratorPrefix.Name = "txtNumeratorPrefix"
        Me.txtNumeratorPrefix.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNumeratorPrefix.Size = New System.Drawing.Size(194, 22)
        Me.txtNumeratorPrefix.TabIndex = 6
        Me.txtNumeratorPrefix.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox17.Controls.Add(Me.txtNumeratorPrefix)
        Me.GroupBox17.Controls.Add(Me.Label20)
        Me.GroupBox17.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox17.Location = New System.Drawing.Point(268, 422)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox17.Size = New System.Drawing.Size(211, 53)
        Me.GroupBox17.TabIndex = 59
        Me.GroupBox17.TabStop = False
        '
        'Radio90d
        '
        Me.Radio90d.AutoSize = True
        Me.Radio90d.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Radio90d.Location = New System.Drawing.Point(26, 24)
        Me.Radio90d.Name = "Radio90d"
        Me.Radio90d.Size = New System.Drawing.Size(45, 20)
        Me.Radio90d.TabIndex = 10
        Me.Radio90d.TabStop = True
        Me.Radio90d.Text = "90°"
        Me.Radio90d.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(144, 7)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(99, 23)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "הדפסת ברקוד"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Radio0d
        '
        Me.Radio0d.AutoSize = True
        Me.Radio0d.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Radio0d.Location = New System.Drawing.Point(94, 24)
        Me.Radio0d.Name = "Radio0d"
        Me.Radio0d.Size = New System.Drawing.Size(49, 20)
        Me.Radio0d.TabIndex = 11
        Me.Radio0d.TabStop = True
        Me.Radio0d.Text = "רגיל"
        Me.Radio0d.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.GroupBox18.Controls.Add(Me.Radio0d)
        Me.GroupBox18.Controls.Add(Me.Label21)
        Me.GroupBox18.Controls.Add(Me.Radio90d)
        Me.GroupBox18.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox18.Location = New System.Drawing.Point(13, 422)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox18.Size = New System.Drawing.Size(251, 53)
        Me.GroupBox18.TabIndex = 58
        Me.GroupBox18.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(68, 8)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(137, 22)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "תבנית ברירת מחדל"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDefaultJob
        '
        Me.txtDefaultJob.AcceptsReturn = True
        Me.txtDefaultJob.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDefaultJob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDefaultJob.Enabled = False
        Me.txtDefaultJob.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtDefaultJob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDefaultJob.Location = New System.Drawing.Point(11, 60)
        Me.txtDefaultJob.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.txtDefaultJob.MaxLength = 0
        Me.txtDefaultJob.Name = "txtDefaultJob"
        Me.txtDefaultJob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDefaultJob.Size = New System.Drawing.Size(194, 25)
        Me.txtDefaultJob.TabIndex = 6
        Me.txtDefaultJob.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdRdpName
        '
        Me.cmdRdpName.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRdpName.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRdpName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdRdpName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRdpName.Location = New System.Drawing.Point(8, 30)
        Me.cmdRdpName.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cmdRdpName.Name = "cmdRdpName"
        Me.cmdRdpName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdRdpName.Size = New System.Drawing.Size(39, 24)
        Me.cmdRdpName.TabIndex = 9
        Me.cmdRdpName.Text = "עיון"
        Me.cmdRdpName.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdRdpName.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(50, 30)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button1.Size = New System.Drawing.Size(39, 24)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "ללא"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Wheat
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.cmdRdpName)
        Me.GroupBox7.Controls.Add(Me.txtDefaultJob)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 2.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(486, 43)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox7.Size = New System.Drawing.Size(211, 92)
        Me.GroupBox7.TabIndex = 50
        Me.GroupBox7.TabStop = False
        '
        'frmEditConf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(917, 543)
        Me.Controls.Add(Me.cmdHHHdet)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.cmdAdmin)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdXls)
        Me.Controls.Add(Me.cmdPrgConf)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me._Frame2_0)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditConf"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "עדכון קובץ תצורה"
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me._Frame2_0.ResumeLayout(False)
        Me._Frame2_0.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents cmdPrgConf As System.Windows.Forms.Button
    Friend WithEvents cmdXls As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents cmdXksName As System.Windows.Forms.Button
    Public WithEvents txtDefaultXls As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents PersonalYes As System.Windows.Forms.RadioButton
    Friend WithEvents PersonalNo As System.Windows.Forms.RadioButton
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents OpQtyYes As System.Windows.Forms.RadioButton
    Friend WithEvents OpQtyNo As System.Windows.Forms.RadioButton
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GetPrinterBeforFormatYes As System.Windows.Forms.RadioButton
    Friend WithEvents GetPrinterBeforFormatNo As System.Windows.Forms.RadioButton
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Public WithEvents cmdSF As System.Windows.Forms.Button
    Friend WithEvents sfYes As System.Windows.Forms.RadioButton
    Friend WithEvents sfNo As System.Windows.Forms.RadioButton
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents printAfterNewOneYes As System.Windows.Forms.RadioButton
    Friend WithEvents printAfterNewOneNo As System.Windows.Forms.RadioButton
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmdAdmin As System.Windows.Forms.Button
    Public WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents orderAsc As System.Windows.Forms.RadioButton
    Friend WithEvents orderDesc As System.Windows.Forms.RadioButton
    Public WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmdHHHdet As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cmsOpenFile As System.Windows.Forms.Button
    Public WithEvents path As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents FileName As System.Windows.Forms.TextBox
    Public WithEvents _Frame2_0 As System.Windows.Forms.GroupBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents cmdGbPath As System.Windows.Forms.Button
    Public WithEvents txtGbPath As System.Windows.Forms.TextBox
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents cmdxlsPath As System.Windows.Forms.Button
    Public WithEvents txtxlsPath As System.Windows.Forms.TextBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents GetPrinter As System.Windows.Forms.Button
    Public WithEvents txtPrinterName As System.Windows.Forms.TextBox
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents txtName As System.Windows.Forms.TextBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BarcodeSugCombo As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents OpAutoPrintNo As System.Windows.Forms.RadioButton
    Friend WithEvents OpAutoPrintYes As System.Windows.Forms.RadioButton
    Public WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents txtLogo2 As System.Windows.Forms.TextBox
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents txtLogo3 As System.Windows.Forms.TextBox
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents cmdXlsConstantName As System.Windows.Forms.Button
    Public WithEvents txtXlsConstantName As System.Windows.Forms.TextBox
    Public WithEvents Button5 As System.Windows.Forms.Button
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboFirstScreen As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents txtNumeratorPrefix As System.Windows.Forms.TextBox
    Public WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Radio90d As System.Windows.Forms.RadioButton
    Public WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Radio0d As System.Windows.Forms.RadioButton
    Public WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtDefaultJob As System.Windows.Forms.TextBox
    Public WithEvents cmdRdpName As System.Windows.Forms.Button
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
End Class
