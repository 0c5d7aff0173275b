<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainNew
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDataData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDataList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDataFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDataAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDataXls As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuNumerator As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPrint2D As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHHH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHHHItems As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuHHHDocs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuConf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuData = New System.Windows.Forms.ToolStripMenuItem("נתונים")
        Me.MenuDataData = New System.Windows.Forms.ToolStripMenuItem("עותקים חדשים")
        Me.MenuDataList = New System.Windows.Forms.ToolStripMenuItem("רשימה")
        Me.MenuDataFind = New System.Windows.Forms.ToolStripMenuItem("חיפוש")
        Me.MenuDataAdd = New System.Windows.Forms.ToolStripMenuItem("הוספה")
        Me.MenuDataXls = New System.Windows.Forms.ToolStripMenuItem("קליטה מאקסל")
        Me.MenuPrint = New System.Windows.Forms.ToolStripMenuItem("הדפסה")
        Me.MenuNumerator = New System.Windows.Forms.ToolStripMenuItem("נומרטור")
        Me.MenuPrint2D = New System.Windows.Forms.ToolStripMenuItem("תמונות ברקוד")
        Me.MenuHHH = New System.Windows.Forms.ToolStripMenuItem("HHH")
        Me.MenuHHHItems = New System.Windows.Forms.ToolStripMenuItem("פריטים")
        Me.MenuHHHDocs = New System.Windows.Forms.ToolStripMenuItem("מסמכים")
        Me.MenuConf = New System.Windows.Forms.ToolStripMenuItem("הגדרות")
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuData.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuDataData, Me.MenuDataList, Me.MenuDataFind, Me.MenuDataAdd, Me.MenuDataXls})
        Me.MenuPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuNumerator, Me.MenuPrint2D})
        Me.MenuHHH.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuHHHItems, Me.MenuHHHDocs})
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuData, Me.MenuPrint, Me.MenuHHH, Me.MenuConf})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1000, 24)
        Me.TabControl1.Visible = False
        '
        'frmMainNew
        '
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMainNew"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "תוית"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
