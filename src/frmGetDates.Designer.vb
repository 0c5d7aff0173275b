<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmGetDates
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
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents cmdDate2 As System.Windows.Forms.Button
	Public WithEvents date2 As System.Windows.Forms.TextBox
	Public WithEvents cmdDate1 As System.Windows.Forms.Button
	Public WithEvents date1 As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lbl1 As System.Windows.Forms.Label
	'Do not modify it by using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGetDates))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command1 = New System.Windows.Forms.Button
        Me.cmdDate2 = New System.Windows.Forms.Button
        Me.date2 = New System.Windows.Forms.TextBox
        Me.cmdDate1 = New System.Windows.Forms.Button
        Me.date1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(12, 151)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Command1.Size = New System.Drawing.Size(61, 41)
        Me.Command1.TabIndex = 7
        Me.Command1.Text = "אישור"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'cmdDate2
        '
        Me.cmdDate2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDate2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDate2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDate2.Location = New System.Drawing.Point(79, 105)
        Me.cmdDate2.Name = "cmdDate2"
        Me.cmdDate2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdDate2.Size = New System.Drawing.Size(42, 25)
        Me.cmdDate2.TabIndex = 6
        Me.cmdDate2.Text = "יומן"
        Me.cmdDate2.UseVisualStyleBackColor = False
        '
        'date2
        '
        Me.date2.AcceptsReturn = True
        Me.date2.BackColor = System.Drawing.SystemColors.Window
        Me.date2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.date2.Enabled = False
        Me.date2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.date2.Location = New System.Drawing.Point(128, 105)
        Me.date2.MaxLength = 0
        Me.date2.Name = "date2"
        Me.date2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.date2.Size = New System.Drawing.Size(105, 22)
        Me.date2.TabIndex = 5
        Me.date2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdDate1
        '
        Me.cmdDate1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDate1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDate1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDate1.Location = New System.Drawing.Point(79, 65)
        Me.cmdDate1.Name = "cmdDate1"
        Me.cmdDate1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdDate1.Size = New System.Drawing.Size(42, 25)
        Me.cmdDate1.TabIndex = 3
        Me.cmdDate1.Text = "יומן"
        Me.cmdDate1.UseVisualStyleBackColor = False
        '
        'date1
        '
        Me.date1.AcceptsReturn = True
        Me.date1.BackColor = System.Drawing.SystemColors.Window
        Me.date1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.date1.Enabled = False
        Me.date1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.date1.Location = New System.Drawing.Point(128, 65)
        Me.date1.MaxLength = 0
        Me.date1.Name = "date1"
        Me.date1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.date1.Size = New System.Drawing.Size(105, 22)
        Me.date1.TabIndex = 2
        Me.date1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(239, 108)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(71, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "עד תאריך"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(242, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(68, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "מתאריך"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl1.Location = New System.Drawing.Point(-3, 11)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl1.Size = New System.Drawing.Size(339, 25)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "בחר תאריכים"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmGetDates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(334, 204)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.cmdDate2)
        Me.Controls.Add(Me.date2)
        Me.Controls.Add(Me.cmdDate1)
        Me.Controls.Add(Me.date1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGetDates"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "בחירת תאריכים לשאילתא"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
