<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPrint2D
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
	Public WithEvents Qty As System.Windows.Forms.TextBox
	Public WithEvents Barcode As System.Windows.Forms.TextBox
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrint2D))
        Me.Qty = New System.Windows.Forms.TextBox()
        Me.Barcode = New System.Windows.Forms.TextBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BarcodeSug = New System.Windows.Forms.ComboBox()
        Me.lblexpert = New System.Windows.Forms.Label()
        Me.title_txt = New System.Windows.Forms.TextBox()
        Me.cmdExpert = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Qty
        '
        Me.Qty.AcceptsReturn = True
        Me.Qty.BackColor = System.Drawing.Color.White
        Me.Qty.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Qty.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Qty.Location = New System.Drawing.Point(281, 162)
        Me.Qty.MaxLength = 4
        Me.Qty.Name = "Qty"
        Me.Qty.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Qty.Size = New System.Drawing.Size(102, 26)
        Me.Qty.TabIndex = 2
        Me.Qty.Text = "1"
        '
        'Barcode
        '
        Me.Barcode.AcceptsReturn = True
        Me.Barcode.BackColor = System.Drawing.SystemColors.Window
        Me.Barcode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Barcode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Barcode.Location = New System.Drawing.Point(103, 125)
        Me.Barcode.MaxLength = 20
        Me.Barcode.Name = "Barcode"
        Me.Barcode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Barcode.Size = New System.Drawing.Size(280, 26)
        Me.Barcode.TabIndex = 1
        Me.Barcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(389, 294)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdOK.Size = New System.Drawing.Size(118, 48)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "הדפסה לקובץ "
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(98, 294)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdCancel.Size = New System.Drawing.Size(110, 48)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "ביטול"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(329, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(169, 25)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "כמות להדפסה"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(389, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(109, 25)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "החל מברקוד"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(103, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(395, 25)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "הדפסת ברקודים לקובץ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(394, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(104, 25)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "סוג ברקוד"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BarcodeSug
        '
        Me.BarcodeSug.FormattingEnabled = True
        Me.BarcodeSug.Items.AddRange(New Object() {"QRCode", "EAN-13", "CODE-39", "CODE-128", "DataMatrix"})
        Me.BarcodeSug.Location = New System.Drawing.Point(150, 199)
        Me.BarcodeSug.Name = "BarcodeSug"
        Me.BarcodeSug.Size = New System.Drawing.Size(233, 27)
        Me.BarcodeSug.TabIndex = 3
        Me.BarcodeSug.Text = "QRCode"
        '
        'lblexpert
        '
        Me.lblexpert.BackColor = System.Drawing.Color.Transparent
        Me.lblexpert.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblexpert.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblexpert.ForeColor = System.Drawing.Color.Black
        Me.lblexpert.Location = New System.Drawing.Point(379, 88)
        Me.lblexpert.Name = "lblexpert"
        Me.lblexpert.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblexpert.Size = New System.Drawing.Size(119, 25)
        Me.lblexpert.TabIndex = 36
        Me.lblexpert.Text = "כותרת למדבקה"
        Me.lblexpert.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'title_txt
        '
        Me.title_txt.AcceptsReturn = True
        Me.title_txt.BackColor = System.Drawing.SystemColors.Window
        Me.title_txt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.title_txt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.title_txt.Location = New System.Drawing.Point(103, 88)
        Me.title_txt.MaxLength = 100
        Me.title_txt.Name = "title_txt"
        Me.title_txt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.title_txt.Size = New System.Drawing.Size(280, 26)
        Me.title_txt.TabIndex = 0
        Me.title_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.title_txt.Visible = False
        '
        'cmdExpert
        '
        Me.cmdExpert.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExpert.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExpert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExpert.Location = New System.Drawing.Point(260, 294)
        Me.cmdExpert.Name = "cmdExpert"
        Me.cmdExpert.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdExpert.Size = New System.Drawing.Size(118, 48)
        Me.cmdExpert.TabIndex = 38
        Me.cmdExpert.Text = "הדפסה מדבקות"
        Me.cmdExpert.UseVisualStyleBackColor = False
        '
        'frmPrint2D
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(609, 415)
        Me.Controls.Add(Me.cmdExpert)
        Me.Controls.Add(Me.title_txt)
        Me.Controls.Add(Me.lblexpert)
        Me.Controls.Add(Me.BarcodeSug)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Qty)
        Me.Controls.Add(Me.Barcode)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrint2D"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "הדפסה לקובץ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BarcodeSug As System.Windows.Forms.ComboBox
    Public WithEvents lblexpert As System.Windows.Forms.Label
    Public WithEvents title_txt As System.Windows.Forms.TextBox
    Public WithEvents cmdExpert As System.Windows.Forms.Button
#End Region 
End Class
