<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmEditPrgConfig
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
    Public ToolTip1 As System.Windows.Forms.ToolTip
	Private ADOBind_Adodc2 As Microsoft.VisualBasic.Collection
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditPrgConfig))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.commOpen = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.sortindex = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prgLbl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.custLbl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.notes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.hasDataNo = New System.Windows.Forms.RadioButton()
        Me.hasDataYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.idfNo = New System.Windows.Forms.RadioButton()
        Me.idfYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.hhhBarcodeYes = New System.Windows.Forms.RadioButton()
        Me.hhhBarcodeNo = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RHHHno = New System.Windows.Forms.RadioButton()
        Me.RHHHyes = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DeleteXlsNo = New System.Windows.Forms.RadioButton()
        Me.DeleteXlsYes = New System.Windows.Forms.RadioButton()
        Me.TxtBarcodeFiled = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AutoBarcodeNo = New System.Windows.Forms.RadioButton()
        Me.AutoBarcodeYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HasShekelNo = New System.Windows.Forms.RadioButton()
        Me.HasShekelYes = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Has2DNo = New System.Windows.Forms.RadioButton()
        Me.Has2DYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.HasExpertNo = New System.Windows.Forms.RadioButton()
        Me.HasExpertYes = New System.Windows.Forms.RadioButton()
        Me.CustomerName = New System.Windows.Forms.TextBox()
        Me.cln2 = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.lbl = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.hasDelNo = New System.Windows.Forms.RadioButton()
        Me.hasDelYes = New System.Windows.Forms.RadioButton()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowDrop = True
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ColumnHeadersHeight = 28
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.sortindex, Me.prgLbl, Me.custLbl, Me.notes})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 271)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 25
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1001, 269)
        Me.DataGridView1.TabIndex = 59
        '
        'sortindex
        '
        Me.sortindex.DataPropertyName = "sortindex"
        Me.sortindex.HeaderText = "sor"
        Me.sortindex.Name = "sortindex"
        Me.sortindex.Width = 50
        '
        'prgLbl
        '
        Me.prgLbl.DataPropertyName = "prgLbl"
        Me.prgLbl.HeaderText = "שדה"
        Me.prgLbl.Name = "prgLbl"
        Me.prgLbl.ReadOnly = True
        Me.prgLbl.Width = 120
        '
        'custLbl
        '
        Me.custLbl.DataPropertyName = "custLbl"
        Me.custLbl.HeaderText = "כותרת ללקוח"
        Me.custLbl.Name = "custLbl"
        Me.custLbl.Width = 200
        '
        'notes
        '
        Me.notes.DataPropertyName = "notes"
        Me.notes.HeaderText = "הסבר"
        Me.notes.Name = "notes"
        Me.notes.Width = 600
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.TxtBarcodeFiled)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox14)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.CustomerName)
        Me.Panel1.Controls.Add(Me.cln2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1001, 221)
        Me.Panel1.TabIndex = 60
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.hasDataNo)
        Me.GroupBox7.Controls.Add(Me.hasDataYes)
        Me.GroupBox7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(832, 124)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(154, 80)
        Me.GroupBox7.TabIndex = 89
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "מודול מרכזי"
        '
        'hasDataNo
        '
        Me.hasDataNo.AutoSize = True
        Me.hasDataNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hasDataNo.Location = New System.Drawing.Point(21, 44)
        Me.hasDataNo.Name = "hasDataNo"
        Me.hasDataNo.Size = New System.Drawing.Size(44, 23)
        Me.hasDataNo.TabIndex = 1
        Me.hasDataNo.TabStop = True
        Me.hasDataNo.Text = "לא"
        Me.hasDataNo.UseVisualStyleBackColor = True
        '
        'hasDataYes
        '
        Me.hasDataYes.AutoSize = True
        Me.hasDataYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hasDataYes.Location = New System.Drawing.Point(92, 44)
        Me.hasDataYes.Name = "hasDataYes"
        Me.hasDataYes.Size = New System.Drawing.Size(39, 23)
        Me.hasDataYes.TabIndex = 0
        Me.hasDataYes.TabStop = True
        Me.hasDataYes.Text = "כן"
        Me.hasDataYes.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.idfNo)
        Me.GroupBox6.Controls.Add(Me.idfYes)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(318, 47)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(154, 71)
        Me.GroupBox6.TabIndex = 94
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "מדבקות לצהל"
        '
        'idfNo
        '
        Me.idfNo.AutoSize = True
        Me.idfNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idfNo.Location = New System.Drawing.Point(18, 33)
        Me.idfNo.Name = "idfNo"
        Me.idfNo.Size = New System.Drawing.Size(44, 23)
        Me.idfNo.TabIndex = 3
        Me.idfNo.TabStop = True
        Me.idfNo.Text = "לא"
        Me.idfNo.UseVisualStyleBackColor = True
        '
        'idfYes
        '
        Me.idfYes.AutoSize = True
        Me.idfYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idfYes.Location = New System.Drawing.Point(83, 33)
        Me.idfYes.Name = "idfYes"
        Me.idfYes.Size = New System.Drawing.Size(39, 23)
        Me.idfYes.TabIndex = 2
        Me.idfYes.TabStop = True
        Me.idfYes.Text = "כן"
        Me.idfYes.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.hhhBarcodeYes)
        Me.GroupBox5.Controls.Add(Me.hhhBarcodeNo)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(158, 47)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(154, 71)
        Me.GroupBox5.TabIndex = 93
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "שדה ברקוד בחשבשבת"
        '
        'hhhBarcodeYes
        '
        Me.hhhBarcodeYes.AutoSize = True
        Me.hhhBarcodeYes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hhhBarcodeYes.Location = New System.Drawing.Point(76, 42)
        Me.hhhBarcodeYes.Name = "hhhBarcodeYes"
        Me.hhhBarcodeYes.Size = New System.Drawing.Size(59, 20)
        Me.hhhBarcodeYes.TabIndex = 1
        Me.hhhBarcodeYes.TabStop = True
        Me.hhhBarcodeYes.Text = "ברקוד"
        Me.hhhBarcodeYes.UseVisualStyleBackColor = True
        '
        'hhhBarcodeNo
        '
        Me.hhhBarcodeNo.AutoSize = True
        Me.hhhBarcodeNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hhhBarcodeNo.Location = New System.Drawing.Point(45, 20)
        Me.hhhBarcodeNo.Name = "hhhBarcodeNo"
        Me.hhhBarcodeNo.Size = New System.Drawing.Size(90, 20)
        Me.hhhBarcodeNo.TabIndex = 0
        Me.hhhBarcodeNo.TabStop = True
        Me.hhhBarcodeNo.Text = "מפתח פריט"
        Me.hhhBarcodeNo.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RHHHno)
        Me.GroupBox4.Controls.Add(Me.RHHHyes)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 47)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(140, 71)
        Me.GroupBox4.TabIndex = 92
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "מודול חשבשבת"
        '
        'RHHHno
        '
        Me.RHHHno.AutoSize = True
        Me.RHHHno.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RHHHno.Location = New System.Drawing.Point(21, 33)
        Me.RHHHno.Name = "RHHHno"
        Me.RHHHno.Size = New System.Drawing.Size(44, 23)
        Me.RHHHno.TabIndex = 1
        Me.RHHHno.TabStop = True
        Me.RHHHno.Text = "לא"
        Me.RHHHno.UseVisualStyleBackColor = True
        '
        'RHHHyes
        '
        Me.RHHHyes.AutoSize = True
        Me.RHHHyes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RHHHyes.Location = New System.Drawing.Point(86, 33)
        Me.RHHHyes.Name = "RHHHyes"
        Me.RHHHyes.Size = New System.Drawing.Size(39, 23)
        Me.RHHHyes.TabIndex = 0
        Me.RHHHyes.TabStop = True
        Me.RHHHyes.Text = "כן"
        Me.RHHHyes.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DeleteXlsNo)
        Me.GroupBox3.Controls.Add(Me.DeleteXlsYes)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 124)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(140, 80)
        Me.GroupBox3.TabIndex = 91
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "מחיקת אקסל בסיום קליטה"
        '
        'DeleteXlsNo
        '
        Me.DeleteXlsNo.AutoSize = True
        Me.DeleteXlsNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteXlsNo.Location = New System.Drawing.Point(21, 44)
        Me.DeleteXlsNo.Name = "DeleteXlsNo"
        Me.DeleteXlsNo.Size = New System.Drawing.Size(44, 23)
        Me.DeleteXlsNo.TabIndex = 1
        Me.DeleteXlsNo.TabStop = True
        Me.DeleteXlsNo.Text = "לא"
        Me.DeleteXlsNo.UseVisualStyleBackColor = True
        '
        'DeleteXlsYes
        '
        Me.DeleteXlsYes.AutoSize = True
        Me.DeleteXlsYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteXlsYes.Location = New System.Drawing.Point(86, 44)
        Me.DeleteXlsYes.Name = "DeleteXlsYes"
        Me.DeleteXlsYes.Size = New System.Drawing.Size(39, 23)
        Me.DeleteXlsYes.TabIndex = 0
        Me.DeleteXlsYes.TabStop = True
        Me.DeleteXlsYes.Text = "כן"
        Me.DeleteXlsYes.UseVisualStyleBackColor = True
        '
        'TxtBarcodeFiled
        '
        Me.TxtBarcodeFiled.AcceptsReturn = True
        Me.TxtBarcodeFiled.BackColor = System.Drawing.SystemColors.Window
        Me.TxtBarcodeFiled.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtBarcodeFiled.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TxtBarcodeFiled.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtBarcodeFiled.Location = New System.Drawing.Point(867, 87)
        Me.TxtBarcodeFiled.MaxLength = 1
        Me.TxtBarcodeFiled.Name = "TxtBarcodeFiled"
        Me.TxtBarcodeFiled.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtBarcodeFiled.Size = New System.Drawing.Size(122, 22)
        Me.TxtBarcodeFiled.TabIndex = 91
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(852, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(137, 25)
        Me.Label2.TabIndex = 92
        Me.Label2.Text = "שדה לברקוד"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AutoBarcodeNo)
        Me.GroupBox2.Controls.Add(Me.AutoBarcodeYes)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(158, 124)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(154, 80)
        Me.GroupBox2.TabIndex = 90
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ברקוד אוטומטי"
        '
        'AutoBarcodeNo
        '
        Me.AutoBarcodeNo.AutoSize = True
        Me.AutoBarcodeNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoBarcodeNo.Location = New System.Drawing.Point(21, 44)
        Me.AutoBarcodeNo.Name = "AutoBarcodeNo"
        Me.AutoBarcodeNo.Size = New System.Drawing.Size(44, 23)
        Me.AutoBarcodeNo.TabIndex = 1
        Me.AutoBarcodeNo.TabStop = True
        Me.AutoBarcodeNo.Text = "לא"
        Me.AutoBarcodeNo.UseVisualStyleBackColor = True
        '
        'AutoBarcodeYes
        '
        Me.AutoBarcodeYes.AutoSize = True
        Me.AutoBarcodeYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoBarcodeYes.Location = New System.Drawing.Point(86, 44)
        Me.AutoBarcodeYes.Name = "AutoBarcodeYes"
        Me.AutoBarcodeYes.Size = New System.Drawing.Size(39, 23)
        Me.AutoBarcodeYes.TabIndex = 0
        Me.AutoBarcodeYes.TabStop = True
        Me.AutoBarcodeYes.Text = "כן"
        Me.AutoBarcodeYes.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.HasShekelNo)
        Me.GroupBox1.Controls.Add(Me.HasShekelYes)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(318, 124)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(154, 80)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "להדפיס את המילה ש""ח בשדה רביעי?"
        '
        'HasShekelNo
        '
        Me.HasShekelNo.AutoSize = True
        Me.HasShekelNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HasShekelNo.Location = New System.Drawing.Point(17, 44)
        Me.HasShekelNo.Name = "HasShekelNo"
        Me.HasShekelNo.Size = New System.Drawing.Size(44, 23)
        Me.HasShekelNo.TabIndex = 1
        Me.HasShekelNo.TabStop = True
        Me.HasShekelNo.Text = "לא"
        Me.HasShekelNo.UseVisualStyleBackColor = True
        '
        'HasShekelYes
        '
        Me.HasShekelYes.AutoSize = True
        Me.HasShekelYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HasShekelYes.Location = New System.Drawing.Point(83, 44)
        Me.HasShekelYes.Name = "HasShekelYes"
        Me.HasShekelYes.Size = New System.Drawing.Size(39, 23)
        Me.HasShekelYes.TabIndex = 0
        Me.HasShekelYes.TabStop = True
        Me.HasShekelYes.Text = "כן"
        Me.HasShekelYes.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(246, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(137, 25)
        Me.Label1.TabIndex = 89
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Has2DNo)
        Me.GroupBox14.Controls.Add(Me.Has2DYes)
        Me.GroupBox14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(667, 124)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(154, 80)
        Me.GroupBox14.TabIndex = 88
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "הדפסת קובץ גרפי"
        '
        'Has2DNo
        '
        Me.Has2DNo.AutoSize = True
        Me.Has2DNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Has2DNo.Location = New System.Drawing.Point(21, 44)
        Me.Has2DNo.Name = "Has2DNo"
        Me.Has2DNo.Size = New System.Drawing.Size(44, 23)
        Me.Has2DNo.TabIndex = 1
        Me.Has2DNo.TabStop = True
        Me.Has2DNo.Text = "לא"
        Me.Has2DNo.UseVisualStyleBackColor = True
        '
        'Has2DYes
        '
        Me.Has2DYes.AutoSize = True
        Me.Has2DYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Has2DYes.Location = New System.Drawing.Point(92, 44)
        Me.Has2DYes.Name = "Has2DYes"
        Me.Has2DYes.Size = New System.Drawing.Size(39, 23)
        Me.Has2DYes.TabIndex = 0
        Me.Has2DYes.TabStop = True
        Me.Has2DYes.Text = "כן"
        Me.Has2DYes.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.HasExpertNo)
        Me.GroupBox9.Controls.Add(Me.HasExpertYes)
        Me.GroupBox9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(492, 124)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(154, 80)
        Me.GroupBox9.TabIndex = 86
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "יש BRL?"
        '
        'HasExpertNo
        '
        Me.HasExpertNo.AutoSize = True
        Me.HasExpertNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HasExpertNo.Location = New System.Drawing.Point(21, 44)
        Me.HasExpertNo.Name = "HasExpertNo"
        Me.HasExpertNo.Size = New System.Drawing.Size(44, 23)
        Me.HasExpertNo.TabIndex = 1
        Me.HasExpertNo.TabStop = True
        Me.HasExpertNo.Text = "לא"
        Me.HasExpertNo.UseVisualStyleBackColor = True
        '
        'HasExpertYes
        '
        Me.HasExpertYes.AutoSize = True
        Me.HasExpertYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HasExpertYes.Location = New System.Drawing.Point(86, 44)
        Me.HasExpertYes.Name = "HasExpertYes"
        Me.HasExpertYes.Size = New System.Drawing.Size(39, 23)
        Me.HasExpertYes.TabIndex = 0
        Me.HasExpertYes.TabStop = True
        Me.HasExpertYes.Text = "כן"
        Me.HasExpertYes.UseVisualStyleBackColor = True
        '
        'CustomerName
        '
        Me.CustomerName.AcceptsReturn = True
        Me.CustomerName.BackColor = System.Drawing.SystemColors.Window
        Me.CustomerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CustomerName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.CustomerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CustomerName.Location = New System.Drawing.Point(712, 29)
        Me.CustomerName.MaxLength = 50
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CustomerName.Size = New System.Drawing.Size(277, 22)
        Me.CustomerName.TabIndex = 1
        '
        'cln2
        '
        Me.cln2.BackColor = System.Drawing.Color.Transparent
        Me.cln2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cln2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cln2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cln2.Location = New System.Drawing.Point(852, 13)
        Me.cln2.Name = "cln2"
        Me.cln2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cln2.Size = New System.Drawing.Size(137, 25)
        Me.cln2.TabIndex = 67
        Me.cln2.Text = "שם הלקוח"
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdCancel.Image = My.Resources.Resources.cancel
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.Location = New System.Drawing.Point(11, 12)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(95, 31)
        Me.cmdCancel.TabIndex = 60
        Me.cmdCancel.Text = "   ביטול "
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdOk.Image = CType(resources.GetObject("cmdOk.Image"), System.Drawing.Image)
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(112, 12)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(95, 31)
        Me.cmdOk.TabIndex = 59
        Me.cmdOk.Text = "    שמירה"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'lbl
        '
        Me.lbl.BackColor = System.Drawing.Color.Transparent
        Me.lbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl.Location = New System.Drawing.Point(0, 0)
        Me.lbl.Name = "lbl"
        Me.lbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl.Size = New System.Drawing.Size(1001, 50)
        Me.lbl.TabIndex = 62
        Me.lbl.Text = "תצורה"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.hasDelNo)
        Me.GroupBox8.Controls.Add(Me.hasDelYes)
        Me.GroupBox8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(492, 38)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(154, 80)
        Me.GroupBox8.TabIndex = 87
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "מחיקה"
        '
        'hasDelNo
        '
        Me.hasDelNo.AutoSize = True
        Me.hasDelNo.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hasDelNo.Location = New System.Drawing.Point(21, 44)
        Me.hasDelNo.Name = "hasDelNo"
        Me.hasDelNo.Size = New System.Drawing.Size(44, 23)
        Me.hasDelNo.TabIndex = 1
        Me.hasDelNo.TabStop = True
        Me.hasDelNo.Text = "לא"
        Me.hasDelNo.UseVisualStyleBackColor = True
        '
        'hasDelYes
        '
        Me.hasDelYes.AutoSize = True
        Me.hasDelYes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hasDelYes.Location = New System.Drawing.Point(86, 44)
        Me.hasDelYes.Name = "hasDelYes"
        Me.hasDelYes.Size = New System.Drawing.Size(39, 23)
        Me.hasDelYes.TabIndex = 0
        Me.hasDelYes.TabStop = True
        Me.hasDelYes.Text = "כן"
        Me.hasDelYes.UseVisualStyleBackColor = True
        '
        'frmEditPrgConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1001, 540)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 29)
        Me.Name = "frmEditPrgConfig"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "תצורה"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Public WithEvents commOpen As System.Windows.Forms.OpenFileDialog
	Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
	Friend WithEvents sortindex As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents prgLbl As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents custLbl As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents notes As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents CustomerName As System.Windows.Forms.TextBox
    Public WithEvents cln2 As System.Windows.Forms.Label
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents HasExpertNo As System.Windows.Forms.RadioButton
    Friend WithEvents HasExpertYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Has2DNo As System.Windows.Forms.RadioButton
    Friend WithEvents Has2DYes As System.Windows.Forms.RadioButton
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HasShekelNo As System.Windows.Forms.RadioButton
    Friend WithEvents HasShekelYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents AutoBarcodeNo As System.Windows.Forms.RadioButton
    Friend WithEvents AutoBarcodeYes As System.Windows.Forms.RadioButton
    Public WithEvents TxtBarcodeFiled As System.Windows.Forms.TextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DeleteXlsNo As System.Windows.Forms.RadioButton
    Friend WithEvents DeleteXlsYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RHHHno As System.Windows.Forms.RadioButton
    Friend WithEvents RHHHyes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents hhhBarcodeYes As System.Windows.Forms.RadioButton
    Friend WithEvents hhhBarcodeNo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents idfNo As System.Windows.Forms.RadioButton
    Friend WithEvents idfYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents hasDataNo As System.Windows.Forms.RadioButton
    Friend WithEvents hasDataYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents hasDelNo As System.Windows.Forms.RadioButton
    Friend WithEvents hasDelYes As System.Windows.Forms.RadioButton
#End Region
End Class
