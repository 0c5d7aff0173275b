<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFindDataXls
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFindDataXls))
        Me.barcode1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SugGroup = New System.Windows.Forms.GroupBox()
        Me.f7 = New System.Windows.Forms.TextBox()
        Me.f6 = New System.Windows.Forms.TextBox()
        Me.f5 = New System.Windows.Forms.TextBox()
        Me.ln7 = New System.Windows.Forms.Label()
        Me.ln6 = New System.Windows.Forms.Label()
        Me.ln5 = New System.Windows.Forms.Label()
        Me.f4 = New System.Windows.Forms.TextBox()
        Me.f3 = New System.Windows.Forms.TextBox()
        Me.f2 = New System.Windows.Forms.TextBox()
        Me.ln4 = New System.Windows.Forms.Label()
        Me.ln3 = New System.Windows.Forms.Label()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ln2 = New System.Windows.Forms.Label()
        Me.commOpen = New System.Windows.Forms.OpenFileDialog()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SugGroup.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'barcode1
        '
        Me.barcode1.Location = New System.Drawing.Point(116, 48)
        Me.barcode1.MaxLength = 20
        Me.barcode1.Name = "barcode1"
        Me.barcode1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.barcode1.Size = New System.Drawing.Size(226, 26)
        Me.barcode1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.Location = New System.Drawing.Point(195, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(325, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "חתך"
        '
        'SugGroup
        '
        Me.SugGroup.Controls.Add(Me.f7)
        Me.SugGroup.Controls.Add(Me.f6)
        Me.SugGroup.Controls.Add(Me.f5)
        Me.SugGroup.Controls.Add(Me.ln7)
        Me.SugGroup.Controls.Add(Me.ln6)
        Me.SugGroup.Controls.Add(Me.ln5)
        Me.SugGroup.Controls.Add(Me.f4)
        Me.SugGroup.Controls.Add(Me.f3)
        Me.SugGroup.Controls.Add(Me.f2)
        Me.SugGroup.Controls.Add(Me.ln4)
        Me.SugGroup.Controls.Add(Me.ln3)
        Me.SugGroup.Controls.Add(Me.cmdOk)
        Me.SugGroup.Controls.Add(Me.barcode1)
        Me.SugGroup.Controls.Add(Me.Label3)
        Me.SugGroup.Controls.Add(Me.ln2)
        Me.SugGroup.Location = New System.Drawing.Point(13, 55)
        Me.SugGroup.Name = "SugGroup"
        Me.SugGroup.Size = New System.Drawing.Size(555, 410)
        Me.SugGroup.TabIndex = 7
        Me.SugGroup.TabStop = False
        '
        'f7
        '
        Me.f7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.f7.Location = New System.Drawing.Point(48, 240)
        Me.f7.MaxLength = 100
        Me.f7.Name = "f7"
        Me.f7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f7.Size = New System.Drawing.Size(294, 26)
        Me.f7.TabIndex = 62
        '
        'f6
        '
        Me.f6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.f6.Location = New System.Drawing.Point(48, 208)
        Me.f6.MaxLength = 100
        Me.f6.Name = "f6"
        Me.f6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f6.Size = New System.Drawing.Size(294, 26)
        Me.f6.TabIndex = 60
        '
        'f5
        '
        Me.f5.Location = New System.Drawing.Point(48, 176)
        Me.f5.MaxLength = 100
        Me.f5.Name = "f5"
        Me.f5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f5.Size = New System.Drawing.Size(294, 26)
        Me.f5.TabIndex = 57
        '
        'ln7
        '
        Me.ln7.Location = New System.Drawing.Point(332, 238)
        Me.ln7.Name = "ln7"
        Me.ln7.Size = New System.Drawing.Size(173, 23)
        Me.ln7.TabIndex = 61
        Me.ln7.Text = "נתון7"
        Me.ln7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ln6
        '
        Me.ln6.Location = New System.Drawing.Point(332, 206)
        Me.ln6.Name = "ln6"
        Me.ln6.Size = New System.Drawing.Size(173, 23)
        Me.ln6.TabIndex = 59
        Me.ln6.Text = "נתון6"
        Me.ln6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ln5
        '
        Me.ln5.Location = New System.Drawing.Point(332, 174)
        Me.ln5.Name = "ln5"
        Me.ln5.Size = New System.Drawing.Size(173, 23)
        Me.ln5.TabIndex = 58
        Me.ln5.Text = "נתון5"
        Me.ln5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'f4
        '
        Me.f4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.f4.Location = New System.Drawing.Point(48, 144)
        Me.f4.MaxLength = 100
        Me.f4.Name = "f4"
        Me.f4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f4.Size = New System.Drawing.Size(294, 26)
        Me.f4.TabIndex = 52
        '
        'f3
        '
        Me.f3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.f3.Location = New System.Drawing.Point(48, 112)
        Me.f3.MaxLength = 100
        Me.f3.Name = "f3"
        Me.f3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f3.Size = New System.Drawing.Size(294, 26)
        Me.f3.TabIndex = 50
        '
        'f2
        '
        Me.f2.Location = New System.Drawing.Point(48, 80)
        Me.f2.MaxLength = 100
        Me.f2.Name = "f2"
        Me.f2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.f2.Size = New System.Drawing.Size(294, 26)
        Me.f2.TabIndex = 1
        '
        'ln4
        '
        Me.ln4.Location = New System.Drawing.Point(332, 142)
        Me.ln4.Name = "ln4"
        Me.ln4.Size = New System.Drawing.Size(173, 23)
        Me.ln4.TabIndex = 51
        Me.ln4.Text = "נתון4"
        Me.ln4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ln3
        '
        Me.ln3.Location = New System.Drawing.Point(332, 110)
        Me.ln3.Name = "ln3"
        Me.ln3.Size = New System.Drawing.Size(173, 23)
        Me.ln3.TabIndex = 49
        Me.ln3.Text = "נתון3"
        Me.ln3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdOk
        '
        Me.cmdOk.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOk.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.cmdOk.Image = CType(resources.GetObject("cmdOk.Image"), System.Drawing.Image)
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(48, 324)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(87, 31)
        Me.cmdOk.TabIndex = 48
        Me.cmdOk.Text = "  חיפוש  "
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdOk.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(363, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 23)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "ברקוד שווה"
        '
        'ln2
        '
        Me.ln2.Location = New System.Drawing.Point(332, 78)
        Me.ln2.Name = "ln2"
        Me.ln2.Size = New System.Drawing.Size(173, 23)
        Me.ln2.TabIndex = 27
        Me.ln2.Text = "נתון2"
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
        Me.cmdClose.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(528, 9)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 39)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'frmFindDataXls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(580, 489)
        Me.Controls.Add(Me.SugGroup)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "frmFindDataXls"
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
    Friend WithEvents f2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents commOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents f3 As System.Windows.Forms.TextBox
    Friend WithEvents ln3 As System.Windows.Forms.Label
    Friend WithEvents f4 As System.Windows.Forms.TextBox
    Friend WithEvents ln4 As System.Windows.Forms.Label
    Friend WithEvents f7 As System.Windows.Forms.TextBox
    Friend WithEvents f6 As System.Windows.Forms.TextBox
    Friend WithEvents f5 As System.Windows.Forms.TextBox
    Friend WithEvents ln7 As System.Windows.Forms.Label
    Friend WithEvents ln6 As System.Windows.Forms.Label
    Friend WithEvents ln5 As System.Windows.Forms.Label
End Class
