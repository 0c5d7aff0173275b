' A query-result window that opens as an MDI child of MainForm and is paired with a page in a tab
' control. DataBind runs an OleDb query, shows its first result table in DataGridView1 with
' BindingNavigator1, and stores the SQL so that Activated and Refresh can run it again. Callers
' must set tabCtrl, tabPag and ParentTabPage before the form is first activated. On closing, the
' form disposes its tab page and moves MainForm's selection back to ParentTabPage.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb

Friend Class FrmData
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Empty until a DataBind succeeds, and cleared again when one fails; Activated skips the
    ''' refresh while it is empty.
    ''' </summary>
    Dim lastSqlStr As String
    Public OrgLblHead As String
    Public lastlblHead As String
    Public tabCtrl As TabControl
    Public tabPag As TabPage
    Public ParentTabPage As TabPage

    Sub tabPagDispose()
        tabPag.Dispose()
        ' Hides the tab strip once disposing this page leaves it with no child controls.
        If tabCtrl.HasChildren = False Then tabCtrl.Visible = False
        MainForm.TabControl1.SelectedTab = ParentTabPage
    End Sub

    Private Sub FrmData_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        tabCtrl.SelectedTab = tabPag
        If tabCtrl.Visible = False Then tabCtrl.Visible = True
        ' Every activation runs the stored query again and resets Label1 to OrgLblHead through the
        ' refresh handler.
        If lastSqlStr <> "" Then cmdRefresh_Click(Me, e)
    End Sub

    Private Sub FrmData_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        tabPagDispose()
    End Sub

    Private Sub FrmData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub FrmData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MainForm
    End Sub

    Public Sub DataBind(ByVal str As String)
        Try
            lastSqlStr = str
            Dim DA As New OleDbDataAdapter(str, cnString)
            Dim DT As DataTable
            DT = New DataTable
            Dim DS As New DataSet
            DA.Fill(DS)
            DT = DS.Tables(0)
            Dim dSource As BindingSource
            dSource = New BindingSource
            dSource.DataSource = DT
            BindingNavigator1.BindingSource = dSource
            ' With auto-generation off, the grid shows only its designer-defined columns, each
            ' matched to a table column by DataPropertyName.
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.DataSource = dSource
        Catch ex As Exception
            ' Clearing the query stops later activations from retrying SQL that failed.
            lastSqlStr = ""
            Me.Cursor = System.Windows.Forms.Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbNewLine & ex.Message)
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdXLS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdXLS.Click
        writexls(DataGridView1, Me, True)
        Me.Focus()
    End Sub

    Private Sub cmdRefresh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRefresh.Click
        DataBind(lastSqlStr)
        Label1.Text = OrgLblHead
    End Sub

    Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        Try
            ' Prints from the stored query, which is empty if no query has succeeded.
            PrintSticks(lastSqlStr)
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbNewLine & ex.Message)
        End Try
    End Sub

End Class
