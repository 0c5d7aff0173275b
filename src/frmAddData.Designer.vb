<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddData))
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdClose = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SugGroup = New System.Windows.Forms.GroupBox
        Me.CheckBoxSF = New System.Windows.Forms.CheckBox
        Me.f14 = New System.Windows.Forms.TextBox
        Me.f13 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ln2 = New System.Windows.Forms.Label
        Me.ln4 = New System.Windows.Forms.Label
        Me.ln6 = New System.Windows.Forms.Label
        Me.ln5 = New System.Windows.Forms.Label
        Me.ln3 = New System.Windows.Forms.Label
        Me.f8 = New System.Windows.Forms.TextBox
        Me.ln9 = New System.Windows.Forms.Label
        Me.f9 = New System.Windows.Forms.TextBox
        Me.f12 = New System.Windows.Forms.TextBox
        Me.ln1 = New System.Windows.Forms.Label
        Me.Barcode1 = New System.Windows.Forms.TextBox
        Me.f11 = New System.Windows.Forms.TextBox
        Me.ln8 = New System.Windows.Forms.Label
        Me.ln12 = New System.Windows.Forms.Label
        Me.f10 = New System.Windows.Forms.TextBox
        Me.ln11 = New System.Windows.Forms.Label
        Me.ln10 = New System.Windows.Forms.Label
        Me.f4 = New System.Windows.Forms.TextBox
        Me.f7 = New System.Windows.Forms.TextBox
        Me.f6 = New System.Windows.Forms.TextBox
        Me.f5 = New System.Windows.Forms.TextBox
        Me.ln7 = New System.Windows.Forms.Label
        Me.f3 = New System.Windows.Forms.TextBox
        Me.f2 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.cmCopy = New System.Windows.Forms.Button
        Me.cmdSN = New System.Windows.Forms.Button
        Me.SNPanel = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Qty = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.pref = New System.Windows.Forms.TextBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SugGroup.SuspendLayout()
        Me.SNPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(751, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "חדש - הוספת רשומה"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Image = CType(resources.GetObject("cmdClose.Image"), System.Drawing.Image)
        Me.cmdClose.Location = New System.Drawing.Point(13, 13)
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
        Me.PictureBox1.Location = New System.Drawing.Point(943, 3)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 45)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdOk.Image = CType(resources.GetObject("cmdOk.Image"), System.Drawing.Image)
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(176, 450)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(95, 31)
        Me.cmdOk.TabIndex = 11
        Me.cmdOk.Text = "שמירה  "
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.Location = New System.Drawing.Point(65, 450)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(95, 31)
        Me.cmdCancel.TabIndex = 120
        Me.cmdCancel.Text = "   ביטול "
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'SugGroup
        '
        Me.SugGroup.Controls.Add(Me.CheckBoxSF)
        Me.SugGroup.Controls.Add(Me.f14)
        Me.SugGroup.Controls.Add(Me.f13)
        Me.SugGroup.Controls.Add(Me.Label3)
        Me.SugGroup.Controls.Add(Me.Label4)
        Me.SugGroup.Controls.Add(Me.ln2)
        Me.SugGroup.Controls.Add(Me.ln4)
        Me.SugGroup.Controls.Add(Me.ln6)
        Me.SugGroup.Controls.Add(Me.ln5)
        Me.SugGroup.Controls.Add(Me.ln3)
        Me.SugGroup.Controls.Add(Me.f8)
        Me.SugGroup.Controls.Add(Me.ln9)
        Me.SugGroup.Controls.Add(Me.f9)
        Me.SugGroup.Controls.Add(Me.f12)
        Me.SugGroup.Controls.Add(Me.ln1)
        Me.SugGroup.Controls.Add(Me.Barcode1)
        Me.SugGroup.Controls.Add(Me.f11)
        Me.SugGroup.Controls.Add(Me.ln8)
        Me.SugGroup.Controls.Add(Me.ln12)
        Me.SugGroup.Controls.Add(Me.f10)
        Me.SugGroup.Controls.Add(Me.ln11)
        Me.SugGroup.Controls.Add(Me.ln10)
        Me.SugGroup.Controls.Add(Me.f4)
        Me.SugGroup.Controls.Add(Me.f7)
        Me.SugGroup.Controls.Add(Me.f6)
        Me.SugGroup.Controls.Add(Me.f5)
        Me.SugGroup.Controls.Add(Me.ln7)
        Me.SugGroup.Controls.Add(Me.f3)
        Me.SugGroup.Controls.Add(Me.f2)
        Me.SugGroup.Controls.Add(Me.cmdCancel)
        Me.SugGroup.Controls.Add(Me.cmdOk)
        Me.SugGroup.Location = New System.Drawing.Point(13, 55)
        Me.SugGroup.Name = "SugGroup"
        Me.SugGroup.Size = New System.Drawing.Size(971, 513)
        Me.SugGroup.TabIndex = 7
        Me.SugGroup.TabStop = False
        '
        'CheckBoxSF
        '
        Me.CheckBoxSF.AutoSize = True
        Me.CheckBoxSF.Location = New System.Drawing.Point(277, 453)
        Me.CheckBoxSF.Name = "CheckBoxSF"
        Me.CheckBoxSF.Size = New System.Drawing.Size(119, 23)
        Me.CheckBoxSF.TabIndex = 113
        Me.CheckBoxSF.Text = "שדות מיוחדים"
        Me.CheckBoxSF.UseVisualStyleBackColor = True
        '
        'f14
        '
        Me.f14.BackColor = System.Drawing.Color.White
        Me.f14.Location = New System.Drawing.Point(65, 401)
        Me.f14.MaxLength = 50
        Me.f14.Name = "f14"
        Me.f14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f14.Size = New System.Drawing.Size(309, 26)
        Me.f14.TabIndex = 1100
        '
        'f13
        '
        Me.f13.BackColor = System.Drawing.Color.White
        Me.f13.Location = New System.Drawing.Point(65, 368)
        Me.f13.MaxLength = 50
        Me.f13.Name = "f13"
        Me.f13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f13.Size = New System.Drawing.Size(309, 26)
        Me.f13.TabIndex = 1090
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(381, 402)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 112
        Me.Label3.Text = "נתון14"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(381, 369)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 23)
        Me.Label4.TabIndex = 111
        Me.Label4.Text = "נתון13"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ln2
        '
        Me.ln2.Location = New System.Drawing.Point(822, 69)
        Me.ln2.Name = "ln2"
        Me.ln2.Size = New System.Drawing.Size(104, 23)
        Me.ln2.TabIndex = 104
        Me.ln2.Text = "נתון2"
        Me.ln2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ln4
        '
        Me.ln4.Location = New System.Drawing.Point(822, 135)
        Me.ln4.Name = "ln4"
        Me.ln4.Size = New System.Drawing.Size(104, 23)
        Me.ln4.TabIndex = 108
        Me.ln4.Text = "נתון4"
        Me.ln4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ln6
        '
        Me.ln6.Location = New System.Drawing.Point(822, 206)
        Me.ln6.Name = "ln6"
        Me.ln6.Size = New System.Drawing.Size(104, 23)
        Me.ln6.TabIndex = 107
        Me.ln6.Text = "נתון6"
        Me.ln6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ln5
        '
        Me.ln5.Location = New System.Drawing.Point(822, 171)
        Me.ln5.Name = "ln5"
        Me.ln5.Size = New System.Drawing.Size(104, 23)
        Me.ln5.TabIndex = 106
        Me.ln5.Text = "נתון5"
        Me.ln5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ln3
        '
        Me.ln3.Location = New System.Drawing.Point(822, 102)
        Me.ln3.Name = "ln3"
        Me.ln3.Size = New System.Drawing.Size(104, 23)
        Me.ln3.TabIndex = 105
        Me.ln3.Text = "נתון3"
        Me.ln3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'f8
        '
        Me.f8.BackColor = System.Drawing.Color.White
        Me.f8.Location = New System.Drawing.Point(65, 271)
        Me.f8.MaxLength = 50
        Me.f8.Name = "f8"
        Me.f8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f8.Size = New System.Drawing.Size(751, 26)
        Me.f8.TabIndex = 8
        '
        'ln9
        '
        Me.ln9.Location = New System.Drawing.Point(822, 306)
        Me.ln9.Name = "ln9"
        Me.ln9.Size = New System.Drawing.Size(104, 23)
        Me.ln9.TabIndex = 98
        Me.ln9.Text = "נתון9"
        '
        'f9
        '
        Me.f9.BackColor = System.Drawing.Color.White
        Me.f9.Location = New System.Drawing.Point(65, 303)
        Me.f9.MaxLength = 50
        Me.f9.Name = "f9"
        Me.f9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f9.Size = New System.Drawing.Size(751, 26)
        Me.f9.TabIndex = 9
        '
        'f12
        '
        Me.f12.BackColor = System.Drawing.Color.White
        Me.f12.Location = New System.Drawing.Point(491, 400)
        Me.f12.MaxLength = 50
        Me.f12.Name = "f12"
        Me.f12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f12.Size = New System.Drawing.Size(325, 26)
        Me.f12.TabIndex = 120
        '
        'ln1
        '
        Me.ln1.Location = New System.Drawing.Point(823, 38)
        Me.ln1.Name = "ln1"
        Me.ln1.Size = New System.Drawing.Size(104, 23)
        Me.ln1.TabIndex = 84
        Me.ln1.Text = "נתון1"
        Me.ln1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Barcode1
        '
        Me.Barcode1.BackColor = System.Drawing.Color.White
        Me.Barcode1.Location = New System.Drawing.Point(65, 38)
        Me.Barcode1.MaxLength = 50
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Barcode1.Size = New System.Drawing.Size(751, 26)
        Me.Barcode1.TabIndex = 0
        '
        'f11
        '
        Me.f11.BackColor = System.Drawing.Color.White
        Me.f11.Location = New System.Drawing.Point(491, 367)
        Me.f11.MaxLength = 50
        Me.f11.Name = "f11"
        Me.f11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f11.Size = New System.Drawing.Size(325, 26)
        Me.f11.TabIndex = 110
        '
        'ln8
        '
        Me.ln8.Location = New System.Drawing.Point(823, 274)
        Me.ln8.Name = "ln8"
        Me.ln8.Size = New System.Drawing.Size(104, 23)
        Me.ln8.TabIndex = 102
        Me.ln8.Text = "נתון8"
        '
        'ln12
        '
        Me.ln12.Location = New System.Drawing.Point(823, 401)
        Me.ln12.Name = "ln12"
        Me.ln12.Size = New System.Drawing.Size(104, 23)
        Me.ln12.TabIndex = 95
        Me.ln12.Text = "נתון12"
        Me.ln12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'f10
        '
        Me.f10.BackColor = System.Drawing.Color.White
        Me.f10.Location = New System.Drawing.Point(65, 335)
        Me.f10.MaxLength = 50
        Me.f10.Name = "f10"
        Me.f10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f10.Size = New System.Drawing.Size(751, 26)
        Me.f10.TabIndex = 10
        '
        'ln11
        '
        Me.ln11.Location = New System.Drawing.Point(823, 368)
        Me.ln11.Name = "ln11"
        Me.ln11.Size = New System.Drawing.Size(104, 23)
        Me.ln11.TabIndex = 94
        Me.ln11.Text = "נתון11"
        Me.ln11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ln10
        '
        Me.ln10.Location = New System.Drawing.Point(823, 336)
        Me.ln10.Name = "ln10"
        Me.ln10.Size = New System.Drawing.Size(104, 23)
        Me.ln10.TabIndex = 93
        Me.ln10.Text = "נתון10"
        Me.ln10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'f4
        '
        Me.f4.BackColor = System.Drawing.Color.White
        Me.f4.Location = New System.Drawing.Point(65, 138)
        Me.f4.MaxLength = 50
        Me.f4.Name = "f4"
        Me.f4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f4.Size = New System.Drawing.Size(751, 26)
        Me.f4.TabIndex = 4
        '
        'f7
        '
        Me.f7.BackColor = System.Drawing.Color.White
        Me.f7.Location = New System.Drawing.Point(65, 239)
        Me.f7.MaxLength = 50
        Me.f7.Name = "f7"
        Me.f7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f7.Size = New System.Drawing.Size(751, 26)
        Me.f7.TabIndex = 7
        '
        'f6
        '
        Me.f6.BackColor = System.Drawing.Color.White
        Me.f6.Location = New System.Drawing.Point(65, 207)
        Me.f6.MaxLength = 50
        Me.f6.Name = "f6"
        Me.f6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f6.Size = New System.Drawing.Size(751, 26)
        Me.f6.TabIndex = 6
        '
        'f5
        '
        Me.f5.BackColor = System.Drawing.Color.White
        Me.f5.Location = New System.Drawing.Point(65, 172)
        Me.f5.MaxLength = 50
        Me.f5.Name = "f5"
        Me.f5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f5.Size = New System.Drawing.Size(751, 26)
        Me.f5.TabIndex = 5
        '
        'ln7
        '
        Me.ln7.Location = New System.Drawing.Point(823, 240)
        Me.ln7.Name = "ln7"
        Me.ln7.Size = New System.Drawing.Size(104, 23)
        Me.ln7.TabIndex = 82
        Me.ln7.Text = "נתון7"
        Me.ln7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'f3
        '
        Me.f3.BackColor = System.Drawing.Color.White
        Me.f3.Location = New System.Drawing.Point(65, 103)
        Me.f3.MaxLength = 50
        Me.f3.Name = "f3"
        Me.f3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f3.Size = New System.Drawing.Size(751, 26)
        Me.f3.TabIndex = 3
        '
        'f2
        '
        Me.f2.BackColor = System.Drawing.Color.White
        Me.f2.Location = New System.Drawing.Point(65, 70)
        Me.f2.MaxLength = 50
        Me.f2.Name = "f2"
        Me.f2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f2.Size = New System.Drawing.Size(751, 26)
        Me.f2.TabIndex = 2
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "JPG (*.jpg)|*.jpg"
        Me.OpenFileDialog1.Title = "בחר תמונה"
        '
        'cmCopy
        '
        Me.cmCopy.BackColor = System.Drawing.SystemColors.Control
        Me.cmCopy.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmCopy.Image = CType(resources.GetObject("cmCopy.Image"), System.Drawing.Image)
        Me.cmCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmCopy.Location = New System.Drawing.Point(65, 13)
        Me.cmCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.cmCopy.Name = "cmCopy"
        Me.cmCopy.Size = New System.Drawing.Size(115, 39)
        Me.cmCopy.TabIndex = 76
        Me.cmCopy.Text = "הדבק נתונים"
        Me.cmCopy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmCopy.UseVisualStyleBackColor = False
        '
        'cmdSN
        '
        Me.cmdSN.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdSN.Image = CType(resources.GetObject("cmdSN.Image"), System.Drawing.Image)
        Me.cmdSN.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSN.Location = New System.Drawing.Point(188, 14)
        Me.cmdSN.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdSN.Name = "cmdSN"
        Me.cmdSN.Size = New System.Drawing.Size(120, 39)
        Me.cmdSN.TabIndex = 77
        Me.cmdSN.Text = "מספר סיריאלי"
        Me.cmdSN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSN.UseVisualStyleBackColor = False
        '
        'SNPanel
        '
        Me.SNPanel.Controls.Add(Me.pref)
        Me.SNPanel.Controls.Add(Me.Label5)
        Me.SNPanel.Controls.Add(Me.Label2)
        Me.SNPanel.Controls.Add(Me.Qty)
        Me.SNPanel.Location = New System.Drawing.Point(315, 6)
        Me.SNPanel.Name = "SNPanel"
        Me.SNPanel.Size = New System.Drawing.Size(429, 54)
        Me.SNPanel.TabIndex = 78
        Me.SNPanel.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(120, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 23)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "כמות להוספה"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Qty
        '
        Me.Qty.BackColor = System.Drawing.Color.White
        Me.Qty.Location = New System.Drawing.Point(13, 16)
        Me.Qty.MaxLength = 4
        Me.Qty.Name = "Qty"
        Me.Qty.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Qty.Size = New System.Drawing.Size(101, 26)
        Me.Qty.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(362, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 23)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "קידומת"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pref
        '
        Me.pref.BackColor = System.Drawing.SystemColors.Control
        Me.pref.Enabled = False
        Me.pref.Location = New System.Drawing.Point(230, 16)
        Me.pref.MaxLength = 4
        Me.pref.Name = "pref"
        Me.pref.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pref.Size = New System.Drawing.Size(135, 26)
        Me.pref.TabIndex = 86
        '
        'frmAddData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(996, 568)
        Me.Controls.Add(Me.SNPanel)
        Me.Controls.Add(Me.cmdSN)
        Me.Controls.Add(Me.cmCopy)
        Me.Controls.Add(Me.SugGroup)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "frmAddData"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "חדש"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SugGroup.ResumeLayout(False)
        Me.SugGroup.PerformLayout()
        Me.SNPanel.ResumeLayout(False)
        Me.SNPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents SugGroup As System.Windows.Forms.GroupBox
    Friend WithEvents f8 As System.Windows.Forms.TextBox
    Friend WithEvents ln9 As System.Windows.Forms.Label
    Friend WithEvents f9 As System.Windows.Forms.TextBox
    Friend WithEvents f12 As System.Windows.Forms.TextBox
    Friend WithEvents f11 As System.Windows.Forms.TextBox
    Friend WithEvents ln8 As System.Windows.Forms.Label
    Friend WithEvents ln12 As System.Windows.Forms.Label
    Friend WithEvents f10 As System.Windows.Forms.TextBox
    Friend WithEvents ln11 As System.Windows.Forms.Label
    Friend WithEvents ln10 As System.Windows.Forms.Label
    Friend WithEvents f4 As System.Windows.Forms.TextBox
    Friend WithEvents ln1 As System.Windows.Forms.Label
    Friend WithEvents f7 As System.Windows.Forms.TextBox
    Friend WithEvents Barcode1 As System.Windows.Forms.TextBox
    Friend WithEvents f6 As System.Windows.Forms.TextBox
    Friend WithEvents f5 As System.Windows.Forms.TextBox
    Friend WithEvents ln7 As System.Windows.Forms.Label
    Friend WithEvents f3 As System.Windows.Forms.TextBox
    Friend WithEvents f2 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ln2 As System.Windows.Forms.Label
    Friend WithEvents ln4 As System.Windows.Forms.Label
    Friend WithEvents ln6 As System.Windows.Forms.Label
    Friend WithEvents ln5 As System.Windows.Forms.Label
    Friend WithEvents ln3 As System.Windows.Forms.Label
    Friend WithEvents cmCopy As System.Windows.Forms.Button
    Friend WithEvents cmdSN As System.Windows.Forms.Button
    Friend WithEvents SNPanel As System.Windows.Forms.Panel
    Friend WithEvents Qty As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents f14 As System.Windows.Forms.TextBox
    Friend WithEvents f13 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSF As System.Windows.Forms.CheckBox
    Friend WithEvents pref As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
