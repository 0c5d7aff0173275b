<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeeData
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeeData))
        Me.Label1 = New System.Windows.Forms.Label
        Me.commOpen = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.f14 = New System.Windows.Forms.TextBox
        Me.f13 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LineID = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.f8 = New System.Windows.Forms.TextBox
        Me.ln9 = New System.Windows.Forms.Label
        Me.f9 = New System.Windows.Forms.TextBox
        Me.f12 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Barcode1 = New System.Windows.Forms.TextBox
        Me.f11 = New System.Windows.Forms.TextBox
        Me.ln8 = New System.Windows.Forms.Label
        Me.ln12 = New System.Windows.Forms.Label
        Me.f10 = New System.Windows.Forms.TextBox
        Me.ln11 = New System.Windows.Forms.Label
        Me.ln10 = New System.Windows.Forms.Label
        Me.f4 = New System.Windows.Forms.TextBox
        Me.ln2 = New System.Windows.Forms.Label
        Me.f7 = New System.Windows.Forms.TextBox
        Me.f6 = New System.Windows.Forms.TextBox
        Me.f5 = New System.Windows.Forms.TextBox
        Me.ln4 = New System.Windows.Forms.Label
        Me.ln7 = New System.Windows.Forms.Label
        Me.f3 = New System.Windows.Forms.TextBox
        Me.f2 = New System.Windows.Forms.TextBox
        Me.f1 = New System.Windows.Forms.TextBox
        Me.ln6 = New System.Windows.Forms.Label
        Me.ln5 = New System.Windows.Forms.Label
        Me.ln1 = New System.Windows.Forms.Label
        Me.ln3 = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmCopy = New System.Windows.Forms.Button
        Me.cmdPrintJobs = New System.Windows.Forms.Button
        Me.cmdQR = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(612, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(324, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "עיון ברשומה"
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.cmdUpdate.Image = CType(resources.GetObject("cmdUpdate.Image"), System.Drawing.Image)
        Me.cmdUpdate.Location = New System.Drawing.Point(65, 9)
        Me.cmdUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(44, 39)
        Me.cmdUpdate.TabIndex = 73
        Me.cmdUpdate.Text = vbCrLf
        Me.ToolTip1.SetToolTip(Me.cmdUpdate, "עדכון נתונים")
        Me.cmdUpdate.UseVisualStyleBackColor = False
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Image = CType(resources.GetObject("cmdPrint.Image"), System.Drawing.Image)
        Me.cmdPrint.Location = New System.Drawing.Point(221, 9)
        Me.cmdPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(44, 39)
        Me.cmdPrint.TabIndex = 44
        Me.cmdPrint.Text = vbCrLf
        Me.ToolTip1.SetToolTip(Me.cmdPrint, "הדפסה")
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Image = CType(resources.GetObject("cmdDelete.Image"), System.Drawing.Image)
        Me.cmdDelete.Location = New System.Drawing.Point(117, 9)
        Me.cmdDelete.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(44, 39)
        Me.cmdDelete.TabIndex = 74
        Me.cmdDelete.Text = vbCrLf
        Me.ToolTip1.SetToolTip(Me.cmdDelete, "מחיקה")
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.f14)
        Me.GroupBox1.Controls.Add(Me.f13)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.LineID)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.f8)
        Me.GroupBox1.Controls.Add(Me.ln9)
        Me.GroupBox1.Controls.Add(Me.f9)
        Me.GroupBox1.Controls.Add(Me.f12)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Barcode1)
        Me.GroupBox1.Controls.Add(Me.f11)
        Me.GroupBox1.Controls.Add(Me.ln8)
        Me.GroupBox1.Controls.Add(Me.ln12)
        Me.GroupBox1.Controls.Add(Me.f10)
        Me.GroupBox1.Controls.Add(Me.ln11)
        Me.GroupBox1.Controls.Add(Me.ln10)
        Me.GroupBox1.Controls.Add(Me.f4)
        Me.GroupBox1.Controls.Add(Me.ln2)
        Me.GroupBox1.Controls.Add(Me.f7)
        Me.GroupBox1.Controls.Add(Me.f6)
        Me.GroupBox1.Controls.Add(Me.f5)
        Me.GroupBox1.Controls.Add(Me.ln4)
        Me.GroupBox1.Controls.Add(Me.ln7)
        Me.GroupBox1.Controls.Add(Me.f3)
        Me.GroupBox1.Controls.Add(Me.f2)
        Me.GroupBox1.Controls.Add(Me.f1)
        Me.GroupBox1.Controls.Add(Me.ln6)
        Me.GroupBox1.Controls.Add(Me.ln5)
        Me.GroupBox1.Controls.Add(Me.ln1)
        Me.GroupBox1.Controls.Add(Me.ln3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 55)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(971, 401)
        Me.GroupBox1.TabIndex = 72
        Me.GroupBox1.TabStop = False
        '
        'f14
        '
        Me.f14.BackColor = System.Drawing.Color.White
        Me.f14.Location = New System.Drawing.Point(105, 367)
        Me.f14.MaxLength = 100
        Me.f14.Name = "f14"
        Me.f14.ReadOnly = True
        Me.f14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f14.Size = New System.Drawing.Size(331, 26)
        Me.f14.TabIndex = 106
        '
        'f13
        '
        Me.f13.BackColor = System.Drawing.Color.White
        Me.f13.Location = New System.Drawing.Point(524, 365)
        Me.f13.MaxLength = 100
        Me.f13.Name = "f13"
        Me.f13.ReadOnly = True
        Me.f13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f13.Size = New System.Drawing.Size(332, 26)
        Me.f13.TabIndex = 105
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(406, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 23)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "נתון14"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(858, 368)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "נתון13"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LineID
        '
        Me.LineID.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineID.Enabled = False
        Me.LineID.Location = New System.Drawing.Point(16, 369)
        Me.LineID.MaxLength = 0
        Me.LineID.Name = "LineID"
        Me.LineID.ReadOnly = True
        Me.LineID.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LineID.Size = New System.Drawing.Size(63, 26)
        Me.LineID.TabIndex = 104
        Me.LineID.Visible = False
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(4, 343)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 23)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "LineID"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Visible = False
        '
        'f8
        '
        Me.f8.BackColor = System.Drawing.Color.White
        Me.f8.Location = New System.Drawing.Point(105, 269)
        Me.f8.MaxLength = 100
        Me.f8.Name = "f8"
        Me.f8.ReadOnly = True
        Me.f8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f8.Size = New System.Drawing.Size(332, 26)
        Me.f8.TabIndex = 8
        '
        'ln9
        '
        Me.ln9.Location = New System.Drawing.Point(863, 302)
        Me.ln9.Name = "ln9"
        Me.ln9.Size = New System.Drawing.Size(104, 23)
        Me.ln9.TabIndex = 98
        Me.ln9.Text = "נתון9"
        Me.ln9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f9
        '
        Me.f9.BackColor = System.Drawing.Color.White
        Me.f9.Location = New System.Drawing.Point(525, 301)
        Me.f9.MaxLength = 100
        Me.f9.Name = "f9"
        Me.f9.ReadOnly = True
        Me.f9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f9.Size = New System.Drawing.Size(332, 26)
        Me.f9.TabIndex = 9
        '
        'f12
        '
        Me.f12.BackColor = System.Drawing.Color.White
        Me.f12.Location = New System.Drawing.Point(106, 335)
        Me.f12.MaxLength = 100
        Me.f12.Name = "f12"
        Me.f12.ReadOnly = True
        Me.f12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f12.Size = New System.Drawing.Size(331, 26)
        Me.f12.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(859, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 23)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "ברקוד1"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Barcode1
        '
        Me.Barcode1.BackColor = System.Drawing.Color.White
        Me.Barcode1.Location = New System.Drawing.Point(105, 35)
        Me.Barcode1.MaxLength = 100
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.ReadOnly = True
        Me.Barcode1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Barcode1.Size = New System.Drawing.Size(751, 26)
        Me.Barcode1.TabIndex = 4
        '
        'f11
        '
        Me.f11.BackColor = System.Drawing.Color.White
        Me.f11.Location = New System.Drawing.Point(525, 333)
        Me.f11.MaxLength = 100
        Me.f11.Name = "f11"
        Me.f11.ReadOnly = True
        Me.f11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f11.Size = New System.Drawing.Size(332, 26)
        Me.f11.TabIndex = 11
        '
        'ln8
        '
        Me.ln8.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ln8.Location = New System.Drawing.Point(407, 271)
        Me.ln8.Name = "ln8"
        Me.ln8.Size = New System.Drawing.Size(112, 23)
        Me.ln8.TabIndex = 102
        Me.ln8.Text = "נתון8"
        Me.ln8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ln12
        '
        Me.ln12.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ln12.Location = New System.Drawing.Point(407, 336)
        Me.ln12.Name = "ln12"
        Me.ln12.Size = New System.Drawing.Size(112, 23)
        Me.ln12.TabIndex = 95
        Me.ln12.Text = "נתון12"
        Me.ln12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'f10
        '
        Me.f10.BackColor = System.Drawing.Color.White
        Me.f10.Location = New System.Drawing.Point(105, 301)
        Me.f10.MaxLength = 100
        Me.f10.Name = "f10"
        Me.f10.ReadOnly = True
        Me.f10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f10.Size = New System.Drawing.Size(332, 26)
        Me.f10.TabIndex = 10
        '
        'ln11
        '
        Me.ln11.Location = New System.Drawing.Point(859, 336)
        Me.ln11.Name = "ln11"
        Me.ln11.Size = New System.Drawing.Size(104, 23)
        Me.ln11.TabIndex = 94
        Me.ln11.Text = "נתון11"
        Me.ln11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ln10
        '
        Me.ln10.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ln10.Location = New System.Drawing.Point(407, 304)
        Me.ln10.Name = "ln10"
        Me.ln10.Size = New System.Drawing.Size(112, 23)
        Me.ln10.TabIndex = 93
        Me.ln10.Text = "נתון10"
        Me.ln10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'f4
        '
        Me.f4.BackColor = System.Drawing.Color.White
        Me.f4.Location = New System.Drawing.Point(105, 166)
        Me.f4.MaxLength = 100
        Me.f4.Name = "f4"
        Me.f4.ReadOnly = True
        Me.f4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f4.Size = New System.Drawing.Size(751, 26)
        Me.f4.TabIndex = 3
        '
        'ln2
        '
        Me.ln2.Location = New System.Drawing.Point(863, 100)
        Me.ln2.Name = "ln2"
        Me.ln2.Size = New System.Drawing.Size(104, 23)
        Me.ln2.TabIndex = 77
        Me.ln2.Text = "נתון2"
        Me.ln2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f7
        '
        Me.f7.BackColor = System.Drawing.Color.White
        Me.f7.Location = New System.Drawing.Point(525, 268)
        Me.f7.MaxLength = 100
        Me.f7.Name = "f7"
        Me.f7.ReadOnly = True
        Me.f7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f7.Size = New System.Drawing.Size(331, 26)
        Me.f7.TabIndex = 7
        '
        'f6
        '
        Me.f6.BackColor = System.Drawing.Color.White
        Me.f6.Location = New System.Drawing.Point(105, 236)
        Me.f6.MaxLength = 100
        Me.f6.Name = "f6"
        Me.f6.ReadOnly = True
        Me.f6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f6.Size = New System.Drawing.Size(751, 26)
        Me.f6.TabIndex = 6
        '
        'f5
        '
        Me.f5.BackColor = System.Drawing.Color.White
        Me.f5.Location = New System.Drawing.Point(105, 201)
        Me.f5.MaxLength = 100
        Me.f5.Name = "f5"
        Me.f5.ReadOnly = True
        Me.f5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f5.Size = New System.Drawing.Size(751, 26)
        Me.f5.TabIndex = 5
        '
        'ln4
        '
        Me.ln4.Location = New System.Drawing.Point(863, 169)
        Me.ln4.Name = "ln4"
        Me.ln4.Size = New System.Drawing.Size(104, 23)
        Me.ln4.TabIndex = 90
        Me.ln4.Text = "נתון4"
        Me.ln4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ln7
        '
        Me.ln7.Location = New System.Drawing.Point(863, 269)
        Me.ln7.Name = "ln7"
        Me.ln7.Size = New System.Drawing.Size(104, 23)
        Me.ln7.TabIndex = 82
        Me.ln7.Text = "נתון7"
        Me.ln7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'f3
        '
        Me.f3.BackColor = System.Drawing.Color.White
        Me.f3.Location = New System.Drawing.Point(105, 132)
        Me.f3.MaxLength = 100
        Me.f3.Name = "f3"
        Me.f3.ReadOnly = True
        Me.f3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f3.Size = New System.Drawing.Size(751, 26)
        Me.f3.TabIndex = 2
        '
        'f2
        '
        Me.f2.BackColor = System.Drawing.Color.White
        Me.f2.Location = New System.Drawing.Point(105, 99)
        Me.f2.MaxLength = 100
        Me.f2.Name = "f2"
        Me.f2.ReadOnly = True
        Me.f2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f2.Size = New System.Drawing.Size(751, 26)
        Me.f2.TabIndex = 1
        '
        'f1
        '
        Me.f1.BackColor = System.Drawing.Color.White
        Me.f1.Location = New System.Drawing.Point(105, 67)
        Me.f1.MaxLength = 100
        Me.f1.Name = "f1"
        Me.f1.ReadOnly = True
        Me.f1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f1.Size = New System.Drawing.Size(751, 26)
        Me.f1.TabIndex = 0
        '
        'ln6
        '
        Me.ln6.Location = New System.Drawing.Point(863, 237)
        Me.ln6.Name = "ln6"
        Me.ln6.Size = New System.Drawing.Size(104, 23)
        Me.ln6.TabIndex = 81
        Me.ln6.Text = "נתון6"
        Me.ln6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ln5
        '
        Me.ln5.Location = New System.Drawing.Point(863, 202)
        Me.ln5.Name = "ln5"
        Me.ln5.Size = New System.Drawing.Size(104, 23)
        Me.ln5.TabIndex = 80
        Me.ln5.Text = "נתון5"
        Me.ln5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ln1
        '
        Me.ln1.Location = New System.Drawing.Point(863, 70)
        Me.ln1.Name = "ln1"
        Me.ln1.Size = New System.Drawing.Size(104, 23)
        Me.ln1.TabIndex = 75
        Me.ln1.Text = "נתון1"
        Me.ln1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ln3
        '
        Me.ln3.Location = New System.Drawing.Point(863, 133)
        Me.ln3.Name = "ln3"
        Me.ln3.Size = New System.Drawing.Size(104, 23)
        Me.ln3.TabIndex = 79
        Me.ln3.Text = "נתון3"
        Me.ln3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(13, 9)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(44, 39)
        Me.cmdClose.TabIndex = 11
        Me.cmdClose.Text = vbCrLf
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(944, 9)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'cmCopy
        '
        Me.cmCopy.BackColor = System.Drawing.SystemColors.Control
        Me.cmCopy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmCopy.Image = My.Resources.Resources.copy_20_20
        Me.cmCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmCopy.Location = New System.Drawing.Point(399, 9)
        Me.cmCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.cmCopy.Name = "cmCopy"
        Me.cmCopy.Size = New System.Drawing.Size(115, 39)
        Me.cmCopy.TabIndex = 75
        Me.cmCopy.Text = "העתק נתונים"
        Me.cmCopy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmCopy.UseVisualStyleBackColor = False
        '
        'cmdPrintJobs
        '
        Me.cmdPrintJobs.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrintJobs.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdPrintJobs.Location = New System.Drawing.Point(272, 8)
        Me.cmdPrintJobs.Name = "cmdPrintJobs"
        Me.cmdPrintJobs.Size = New System.Drawing.Size(120, 40)
        Me.cmdPrintJobs.TabIndex = 76
        Me.cmdPrintJobs.Text = "הדפסה ברצף"
        Me.cmdPrintJobs.UseVisualStyleBackColor = False
        '
        'cmdQR
        '
        Me.cmdQR.BackColor = System.Drawing.SystemColors.Control
        Me.cmdQR.Image = CType(resources.GetObject("cmdQR.Image"), System.Drawing.Image)
        Me.cmdQR.Location = New System.Drawing.Point(169, 9)
        Me.cmdQR.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdQR.Name = "cmdQR"
        Me.cmdQR.Size = New System.Drawing.Size(44, 39)
        Me.cmdQR.TabIndex = 77
        Me.cmdQR.Text = vbCrLf
        Me.ToolTip1.SetToolTip(Me.cmdQR, "הדפסה")
        Me.cmdQR.UseVisualStyleBackColor = False
        '
        'frmSeeData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(996, 468)
        Me.Controls.Add(Me.cmdQR)
        Me.Controls.Add(Me.cmdPrintJobs)
        Me.Controls.Add(Me.cmCopy)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "frmSeeData"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "עיון ברשומה"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents commOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LineID As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents f8 As System.Windows.Forms.TextBox
    Friend WithEvents ln9 As System.Windows.Forms.Label
    Friend WithEvents f9 As System.Windows.Forms.TextBox
    Friend WithEvents f12 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Barcode1 As System.Windows.Forms.TextBox
    Friend WithEvents f11 As System.Windows.Forms.TextBox
    Friend WithEvents ln8 As System.Windows.Forms.Label
    Friend WithEvents ln12 As System.Windows.Forms.Label
    Friend WithEvents f10 As System.Windows.Forms.TextBox
    Friend WithEvents ln11 As System.Windows.Forms.Label
    Friend WithEvents ln10 As System.Windows.Forms.Label
    Friend WithEvents f4 As System.Windows.Forms.TextBox
    Friend WithEvents ln2 As System.Windows.Forms.Label
    Friend WithEvents f7 As System.Windows.Forms.TextBox
    Friend WithEvents f6 As System.Windows.Forms.TextBox
    Friend WithEvents f5 As System.Windows.Forms.TextBox
    Friend WithEvents ln4 As System.Windows.Forms.Label
    Friend WithEvents ln7 As System.Windows.Forms.Label
    Friend WithEvents f3 As System.Windows.Forms.TextBox
    Friend WithEvents f2 As System.Windows.Forms.TextBox
    Friend WithEvents f1 As System.Windows.Forms.TextBox
    Friend WithEvents ln6 As System.Windows.Forms.Label
    Friend WithEvents ln5 As System.Windows.Forms.Label
    Friend WithEvents ln1 As System.Windows.Forms.Label
    Friend WithEvents ln3 As System.Windows.Forms.Label
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmCopy As System.Windows.Forms.Button
    Friend WithEvents f14 As System.Windows.Forms.TextBox
    Friend WithEvents f13 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdPrintJobs As System.Windows.Forms.Button
    Friend WithEvents cmdQR As System.Windows.Forms.Button
End Class
