<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindDataHHH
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFindDataHHH))
        Me.barcode1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.SugGroup = New System.Windows.Forms.GroupBox
        Me.Localization = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.f2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.f3 = New System.Windows.Forms.TextBox
        Me.f2M = New System.Windows.Forms.TextBox
        Me.ln3 = New System.Windows.Forms.Label
        Me.cmdOk = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.ln2 = New System.Windows.Forms.Label
        Me.commOpen = New System.Windows.Forms.OpenFileDialog
        Me.cmdClose = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SugGroup.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'barcode1
        '
        Me.barcode1.Location = New System.Drawing.Point(128, 36)
        Me.barcode1.MaxLength = 15
        Me.barcode1.Name = "barcode1"
        Me.barcode1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.barcode1.Size = New System.Drawing.Size(184, 26)
        Me.barcode1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(99, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(325, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "חתך"
        '
        'SugGroup
        '
        Me.SugGroup.Controls.Add(Me.Button1)
        Me.SugGroup.Controls.Add(Me.Localization)
        Me.SugGroup.Controls.Add(Me.Label4)
        Me.SugGroup.Controls.Add(Me.f2)
        Me.SugGroup.Controls.Add(Me.Label2)
        Me.SugGroup.Controls.Add(Me.f3)
        Me.SugGroup.Controls.Add(Me.f2M)
        Me.SugGroup.Controls.Add(Me.ln3)
        Me.SugGroup.Controls.Add(Me.cmdOk)
        Me.SugGroup.Controls.Add(Me.barcode1)
        Me.SugGroup.Controls.Add(Me.Label3)
        Me.SugGroup.Controls.Add(Me.ln2)
        Me.SugGroup.Location = New System.Drawing.Point(13, 55)
        Me.SugGroup.Name = "SugGroup"
        Me.SugGroup.Size = New System.Drawing.Size(459, 305)
        Me.SugGroup.TabIndex = 7
        Me.SugGroup.TabStop = False
        '
        'Localization
        '
        Me.Localization.Location = New System.Drawing.Point(128, 179)
        Me.Localization.MaxLength = 20
        Me.Localization.Name = "Localization"
        Me.Localization.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Localization.Size = New System.Drawing.Size(184, 26)
        Me.Localization.TabIndex = 53
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(297, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 23)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "איתור שווה"
        '
        'f2
        '
        Me.f2.Location = New System.Drawing.Point(128, 72)
        Me.f2.MaxLength = 20
        Me.f2.Name = "f2"
        Me.f2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f2.Size = New System.Drawing.Size(184, 26)
        Me.f2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(297, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 23)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "מפתח פריט שווה"
        '
        'f3
        '
        Me.f3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.f3.Location = New System.Drawing.Point(18, 147)
        Me.f3.MaxLength = 100
        Me.f3.Name = "f3"
        Me.f3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f3.Size = New System.Drawing.Size(294, 26)
        Me.f3.TabIndex = 50
        '
        'f2M
        '
        Me.f2M.Location = New System.Drawing.Point(18, 110)
        Me.f2M.MaxLength = 100
        Me.f2M.Name = "f2M"
        Me.f2M.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f2M.Size = New System.Drawing.Size(294, 26)
        Me.f2M.TabIndex = 1
        '
        'ln3
        '
        Me.ln3.Location = New System.Drawing.Point(315, 111)
        Me.ln3.Name = "ln3"
        Me.ln3.Size = New System.Drawing.Size(124, 23)
        Me.ln3.TabIndex = 49
        Me.ln3.Text = "מפתח פריט מכיל"
        Me.ln3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdOk.Image = CType(resources.GetObject("cmdOk.Image"), System.Drawing.Image)
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(18, 258)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(87, 31)
        Me.cmdOk.TabIndex = 48
        Me.cmdOk.Text = "  חיפוש  "
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(297, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 23)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "ברקוד שווה"
        '
        'ln2
        '
        Me.ln2.Location = New System.Drawing.Point(315, 148)
        Me.ln2.Name = "ln2"
        Me.ln2.Size = New System.Drawing.Size(124, 23)
        Me.ln2.TabIndex = 27
        Me.ln2.Text = "תאור פריט מכיל"
        Me.ln2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.cmdClose.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(432, 9)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(348, 258)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 31)
        Me.Button1.TabIndex = 55
        Me.Button1.Text = "  הכל  "
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'frmFindDataHHH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(484, 372)
        Me.Controls.Add(Me.SugGroup)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "frmFindDataHHH"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "חתך"
        Me.SugGroup.ResumeLayout(False)
        Me.SugGroup.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents barcode1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents SugGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ln2 As System.Windows.Forms.Label
    Friend WithEvents f2M As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents commOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents f3 As System.Windows.Forms.TextBox
    Friend WithEvents ln3 As System.Windows.Forms.Label
    Friend WithEvents f2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Localization As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
