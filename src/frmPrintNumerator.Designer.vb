<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintNumerator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents Barcode As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintNumerator))
        Me.Barcode = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PreBar = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdFreePrint = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Barcode
        '
        Me.Barcode.AcceptsReturn = True
        Me.Barcode.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Barcode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Barcode.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Barcode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Barcode.Location = New System.Drawing.Point(79, 137)
        Me.Barcode.MaxLength = 20
        Me.Barcode.Name = "Barcode"
        Me.Barcode.ReadOnly = True
        Me.Barcode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Barcode.Size = New System.Drawing.Size(280, 44)
        Me.Barcode.TabIndex = 1
        Me.Barcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(369, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(138, 25)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "מספור רץ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(585, 41)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "הדפסת מספור רץ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PreBar
        '
        Me.PreBar.AcceptsReturn = True
        Me.PreBar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PreBar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PreBar.Enabled = False
        Me.PreBar.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.PreBar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PreBar.Location = New System.Drawing.Point(79, 77)
        Me.PreBar.Name = "PreBar"
        Me.PreBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PreBar.Size = New System.Drawing.Size(280, 44)
        Me.PreBar.TabIndex = 0
        Me.PreBar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(365, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(142, 25)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "קידומת לברקוד"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(79, 216)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdPrint.Size = New System.Drawing.Size(424, 80)
        Me.cmdPrint.TabIndex = 0
        Me.cmdPrint.Text = "הדפסת מדבקה"
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'cmdFreePrint
        '
        Me.cmdFreePrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdFreePrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdFreePrint.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdFreePrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdFreePrint.Location = New System.Drawing.Point(207, 323)
        Me.cmdFreePrint.Name = "cmdFreePrint"
        Me.cmdFreePrint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdFreePrint.Size = New System.Drawing.Size(174, 80)
        Me.cmdFreePrint.TabIndex = 36
        Me.cmdFreePrint.Text = "הדפסה חופשית"
        Me.cmdFreePrint.UseVisualStyleBackColor = False
        '
        'frmPrintNumerator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(609, 415)
        Me.Controls.Add(Me.cmdFreePrint)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.PreBar)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Barcode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPrintNumerator"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "הדפסת מספור רץ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents PreBar As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents cmdPrint As System.Windows.Forms.Button
    Public WithEvents cmdFreePrint As System.Windows.Forms.Button
End Class
