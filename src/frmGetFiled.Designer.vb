<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetFiled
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmdClose = New System.Windows.Forms.Button
        Me.FilterGroup = New System.Windows.Forms.GroupBox
        Me.bySubLocation = New System.Windows.Forms.RadioButton
        Me.byLocation = New System.Windows.Forms.RadioButton
        Me.byDate = New System.Windows.Forms.RadioButton
        Me.byPageNum = New System.Windows.Forms.RadioButton
        Me.byMakat = New System.Windows.Forms.RadioButton
        Me.byBarcode = New System.Windows.Forms.RadioButton
        Me.cmdFilter = New System.Windows.Forms.Button
        Me.lbl = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.FilterGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Khaki
        Me.Panel2.Controls.Add(Me.cmdClose)
        Me.Panel2.Controls.Add(Me.FilterGroup)
        Me.Panel2.Controls.Add(Me.lbl)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(620, 372)
        Me.Panel2.TabIndex = 1
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Image = Global.Tavit64.My.Resources.Resources.XImage
        Me.cmdClose.Location = New System.Drawing.Point(17, 12)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(40, 40)
        Me.cmdClose.TabIndex = 95
        Me.cmdClose.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'FilterGroup
        '
        Me.FilterGroup.Controls.Add(Me.bySubLocation)
        Me.FilterGroup.Controls.Add(Me.byLocation)
        Me.FilterGroup.Controls.Add(Me.byDate)
        Me.FilterGroup.Controls.Add(Me.byPageNum)
        Me.FilterGroup.Controls.Add(Me.byMakat)
        Me.FilterGroup.Controls.Add(Me.byBarcode)
        Me.FilterGroup.Controls.Add(Me.cmdFilter)
        Me.FilterGroup.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.FilterGroup.Location = New System.Drawing.Point(12, 59)
        Me.FilterGroup.Name = "FilterGroup"
        Me.FilterGroup.Size = New System.Drawing.Size(592, 289)
        Me.FilterGroup.TabIndex = 93
        Me.FilterGroup.TabStop = False
        Me.FilterGroup.Text = " לפי "
        '
        'bySubLocation
        '
        Me.bySubLocation.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.bySubLocation.Location = New System.Drawing.Point(225, 90)
        Me.bySubLocation.Name = "bySubLocation"
        Me.bySubLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.bySubLocation.Size = New System.Drawing.Size(165, 37)
        Me.bySubLocation.TabIndex = 14
        Me.bySubLocation.Text = "איתור"
        Me.bySubLocation.UseVisualStyleBackColor = True
        '
        'byLocation
        '
        Me.byLocation.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.byLocation.Location = New System.Drawing.Point(225, 43)
        Me.byLocation.Name = "byLocation"
        Me.byLocation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.byLocation.Size = New System.Drawing.Size(165, 37)
        Me.byLocation.TabIndex = 12
        Me.byLocation.Text = "מחסן"
        Me.byLocation.UseVisualStyleBackColor = True
        '
        'byDate
        '
        Me.byDate.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.byDate.Location = New System.Drawing.Point(225, 136)
        Me.byDate.Name = "byDate"
        Me.byDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.byDate.Size = New System.Drawing.Size(165, 37)
        Me.byDate.TabIndex = 10
        Me.byDate.Text = "תאריך"
        Me.byDate.UseVisualStyleBackColor = True
        '
        'byPageNum
        '
        Me.byPageNum.Checked = True
        Me.byPageNum.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.byPageNum.Location = New System.Drawing.Point(402, 45)
        Me.byPageNum.Name = "byPageNum"
        Me.byPageNum.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.byPageNum.Size = New System.Drawing.Size(165, 37)
        Me.byPageNum.TabIndex = 16
        Me.byPageNum.TabStop = True
        Me.byPageNum.Text = "דף"
        Me.byPageNum.UseVisualStyleBackColor = True
        '
        'byMakat
        '
        Me.byMakat.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.byMakat.Location = New System.Drawing.Point(402, 136)
        Me.byMakat.Name = "byMakat"
        Me.byMakat.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.byMakat.Size = New System.Drawing.Size(165, 37)
        Me.byMakat.TabIndex = 15
        Me.byMakat.Text = "מק""ט"
        Me.byMakat.UseVisualStyleBackColor = True
        '
        'byBarcode
        '
        Me.byBarcode.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.byBarcode.Location = New System.Drawing.Point(402, 90)
        Me.byBarcode.Name = "byBarcode"
        Me.byBarcode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.byBarcode.Size = New System.Drawing.Size(165, 37)
        Me.byBarcode.TabIndex = 13
        Me.byBarcode.Text = "ברקוד"
        Me.byBarcode.UseVisualStyleBackColor = True
        '
        'cmdFilter
        '
        Me.cmdFilter.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFilter.Location = New System.Drawing.Point(29, 220)
        Me.cmdFilter.Name = "cmdFilter"
        Me.cmdFilter.Size = New System.Drawing.Size(96, 47)
        Me.cmdFilter.TabIndex = 6
        Me.cmdFilter.Text = "סכם"
        Me.cmdFilter.UseVisualStyleBackColor = False
        '
        'lbl
        '
        Me.lbl.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lbl.Location = New System.Drawing.Point(75, 18)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(533, 23)
        Me.lbl.TabIndex = 9
        Me.lbl.Text = "סיכומי ספירת מלאי"
        Me.lbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmGetFiled
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Khaki
        Me.ClientSize = New System.Drawing.Size(620, 372)
        Me.Controls.Add(Me.Panel2)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "frmGetFiled"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "סיכומים"
        Me.Panel2.ResumeLayout(False)
        Me.FilterGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents cmdFilter As System.Windows.Forms.Button
    Friend WithEvents byDate As System.Windows.Forms.RadioButton
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents byLocation As System.Windows.Forms.RadioButton
    Friend WithEvents byBarcode As System.Windows.Forms.RadioButton
    Friend WithEvents byMakat As System.Windows.Forms.RadioButton
    Friend WithEvents bySubLocation As System.Windows.Forms.RadioButton
    Friend WithEvents byPageNum As System.Windows.Forms.RadioButton
End Class
