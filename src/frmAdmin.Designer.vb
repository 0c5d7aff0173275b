<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmin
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lbl = New System.Windows.Forms.Label
        Me.AdminPass = New System.Windows.Forms.TextBox
        Me.AdminPass1 = New System.Windows.Forms.TextBox
        Me._Label_0 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdOk = New System.Windows.Forms.Button
        Me.cmdNextBarcodeNumerator = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbl
        '
        Me.lbl.BackColor = System.Drawing.Color.Transparent
        Me.lbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl.Location = New System.Drawing.Point(8, 14)
        Me.lbl.Name = "lbl"
        Me.lbl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl.Size = New System.Drawing.Size(442, 25)
        Me.lbl.TabIndex = 4
        Me.lbl.Text = "אחראי"
        '
        'AdminPass
        '
        Me.AdminPass.AcceptsReturn = True
        Me.AdminPass.BackColor = System.Drawing.Color.White
        Me.AdminPass.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AdminPass.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.AdminPass.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AdminPass.Location = New System.Drawing.Point(309, 91)
        Me.AdminPass.MaxLength = 20
        Me.AdminPass.Name = "AdminPass"
        Me.AdminPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.AdminPass.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdminPass.Size = New System.Drawing.Size(137, 25)
        Me.AdminPass.TabIndex = 2
        '
        'AdminPass1
        '
        Me.AdminPass1.AcceptsReturn = True
        Me.AdminPass1.BackColor = System.Drawing.Color.White
        Me.AdminPass1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AdminPass1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.AdminPass1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AdminPass1.Location = New System.Drawing.Point(132, 91)
        Me.AdminPass1.MaxLength = 15
        Me.AdminPass1.Name = "AdminPass1"
        Me.AdminPass1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.AdminPass1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdminPass1.Size = New System.Drawing.Size(154, 25)
        Me.AdminPass1.TabIndex = 3
        '
        '_Label_0
        '
        Me._Label_0.BackColor = System.Drawing.Color.Transparent
        Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_0.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me._Label_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_0.Location = New System.Drawing.Point(351, 69)
        Me._Label_0.Name = "_Label_0"
        Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me._Label_0.Size = New System.Drawing.Size(97, 25)
        Me._Label_0.TabIndex = 29
        Me._Label_0.Text = "סיסמת אחראי"
        Me._Label_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdCancel.Image = My.Resources.Resources.cancel
        Me.cmdCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCancel.Location = New System.Drawing.Point(12, 338)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(95, 31)
        Me.cmdCancel.TabIndex = 41
        Me.cmdCancel.Text = "  ביטול "
        Me.cmdCancel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(151, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(135, 25)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "אישור סיסמת אחראי"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdOk.Image = CType(resources.GetObject("cmdOk.Image"), System.Drawing.Image)
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(355, 338)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(95, 31)
        Me.cmdOk.TabIndex = 40
        Me.cmdOk.Text = "    שמירה"
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'cmdNextBarcodeNumerator
        '
        Me.cmdNextBarcodeNumerator.BackColor = System.Drawing.SystemColors.Control
        Me.cmdNextBarcodeNumerator.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNextBarcodeNumerator.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdNextBarcodeNumerator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNextBarcodeNumerator.Location = New System.Drawing.Point(132, 151)
        Me.cmdNextBarcodeNumerator.Name = "cmdNextBarcodeNumerator"
        Me.cmdNextBarcodeNumerator.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdNextBarcodeNumerator.Size = New System.Drawing.Size(313, 40)
        Me.cmdNextBarcodeNumerator.TabIndex = 43
        Me.cmdNextBarcodeNumerator.Text = "עדכון ברקוד התחלתי למספור רץ"
        Me.cmdNextBarcodeNumerator.UseVisualStyleBackColor = False
        '
        'frmAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(462, 381)
        Me.Controls.Add(Me.cmdNextBarcodeNumerator)
        Me.Controls.Add(Me.AdminPass1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.AdminPass)
        Me.Controls.Add(Me._Label_0)
        Me.Controls.Add(Me.lbl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 29)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAdmin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "אחראי"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents lbl As System.Windows.Forms.Label
    Public WithEvents AdminPass As System.Windows.Forms.TextBox
    Public WithEvents AdminPass1 As System.Windows.Forms.TextBox
    Public WithEvents _Label_0 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents cmdNextBarcodeNumerator As System.Windows.Forms.Button
#End Region 
End Class
