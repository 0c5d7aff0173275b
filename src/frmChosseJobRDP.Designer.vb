<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmChosseJobRDP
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
    Public WithEvents lstJobs As System.Windows.Forms.ListBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChosseJobRDP))
        Me.lstJobs = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Qty = New System.Windows.Forms.TextBox
        Me.lblQty = New System.Windows.Forms.Label
        Me.cmdPersonal = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstJobs
        '
        Me.lstJobs.BackColor = System.Drawing.Color.White
        Me.lstJobs.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstJobs.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lstJobs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstJobs.ItemHeight = 18
        Me.lstJobs.Location = New System.Drawing.Point(12, 84)
        Me.lstJobs.Name = "lstJobs"
        Me.lstJobs.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lstJobs.Size = New System.Drawing.Size(388, 382)
        Me.lstJobs.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(119, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(281, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "בחירת תבנית הדפסה"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Qty
        '
        Me.Qty.BackColor = System.Drawing.Color.White
        Me.Qty.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Qty.Location = New System.Drawing.Point(178, 52)
        Me.Qty.MaxLength = 3
        Me.Qty.Name = "Qty"
        Me.Qty.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Qty.Size = New System.Drawing.Size(118, 26)
        Me.Qty.TabIndex = 0
        Me.Qty.Text = "1"
        '
        'lblQty
        '
        Me.lblQty.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblQty.Location = New System.Drawing.Point(296, 52)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(104, 23)
        Me.lblQty.TabIndex = 128
        Me.lblQty.Text = "כמות להדפסה"
        Me.lblQty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdPersonal
        '
        Me.cmdPersonal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPersonal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPersonal.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdPersonal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPersonal.Location = New System.Drawing.Point(12, 14)
        Me.cmdPersonal.Name = "cmdPersonal"
        Me.cmdPersonal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdPersonal.Size = New System.Drawing.Size(123, 31)
        Me.cmdPersonal.TabIndex = 129
        Me.cmdPersonal.Text = "התאמה אישית"
        Me.cmdPersonal.UseVisualStyleBackColor = False
        '
        'frmChosseJobRDP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(214, Byte), Integer), CType(CType(233, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(412, 484)
        Me.Controls.Add(Me.cmdPersonal)
        Me.Controls.Add(Me.Qty)
        Me.Controls.Add(Me.lblQty)
        Me.Controls.Add(Me.lstJobs)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChosseJobRDP"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "תבניות הדפסה"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Qty As System.Windows.Forms.TextBox
    Friend WithEvents lblQty As System.Windows.Forms.Label
    Public WithEvents cmdPersonal As System.Windows.Forms.Button
#End Region
End Class
