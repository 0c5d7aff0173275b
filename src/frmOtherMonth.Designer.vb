<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmOtherMonth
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
	Public WithEvents yearlist As System.Windows.Forms.ListBox
	Public WithEvents montlist As System.Windows.Forms.ListBox
	Public WithEvents cmdOk As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lbl1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOtherMonth))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.yearlist = New System.Windows.Forms.ListBox
		Me.montlist = New System.Windows.Forms.ListBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.lbl1 = New System.Windows.Forms.Label
		Me.cmdOk = New System.Windows.Forms.Button
		Me.SuspendLayout()
		Me.yearlist.BackColor = System.Drawing.SystemColors.Window
		Me.yearlist.Cursor = System.Windows.Forms.Cursors.Default
		Me.yearlist.ForeColor = System.Drawing.SystemColors.WindowText
		Me.yearlist.ItemHeight = 16
		Me.yearlist.Location = New System.Drawing.Point(104, 120)
		Me.yearlist.Name = "yearlist"
		Me.yearlist.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.yearlist.Size = New System.Drawing.Size(73, 84)
		Me.yearlist.TabIndex = 3
		Me.montlist.BackColor = System.Drawing.SystemColors.Window
		Me.montlist.Cursor = System.Windows.Forms.Cursors.Default
		Me.montlist.ForeColor = System.Drawing.SystemColors.WindowText
		Me.montlist.ItemHeight = 16
		Me.montlist.Items.AddRange(New Object(){"ינואר", "פברואר", "מרץ", "אפריל", "מאי", "יוני", "יולי", "אוגוסט", "ספטמבר", "אוקטובר", "נובמבר", "דצמבר"})
		Me.montlist.Location = New System.Drawing.Point(184, 8)
		Me.montlist.Name = "montlist"
		Me.montlist.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.montlist.Size = New System.Drawing.Size(97, 196)
		Me.montlist.TabIndex = 2
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.FromARGB(192, 0, 0)
		Me.Label1.Location = New System.Drawing.Point(104, 96)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label1.Size = New System.Drawing.Size(73, 25)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "שנה"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.lbl1.BackColor = System.Drawing.Color.Transparent
		Me.lbl1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
		Me.lbl1.ForeColor = System.Drawing.Color.FromARGB(192, 0, 0)
		Me.lbl1.Location = New System.Drawing.Point(16, 8)
		Me.lbl1.Name = "lbl1"
		Me.lbl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lbl1.Size = New System.Drawing.Size(153, 49)
		Me.lbl1.TabIndex = 0
		Me.lbl1.Text = "בחירת חודש לשאילתא"
		Me.lbl1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
		Me.cmdOk.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdOk.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
		Me.cmdOk.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdOk.Image = My.Resources.Resources.user5_16x16
		Me.cmdOk.Location = New System.Drawing.Point(8, 175)
		Me.cmdOk.Name = "cmdOk"
		Me.cmdOk.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.cmdOk.Size = New System.Drawing.Size(81, 30)
		Me.cmdOk.TabIndex = 1
		Me.cmdOk.Text = "אישור"
		Me.cmdOk.UseVisualStyleBackColor = False
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8, 16)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromARGB(248, 235, 220)
		Me.ClientSize = New System.Drawing.Size(284, 215)
		Me.Controls.Add(yearlist)
		Me.Controls.Add(montlist)
		Me.Controls.Add(cmdOk)
		Me.Controls.Add(Label1)
		Me.Controls.Add(lbl1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmOtherMonth"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "בחירת חודש לשאילתא"
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
