' Shows one column of a database table in a grid and lets the user add values, edit a value, or
' pick one and hand it back to the caller. The constructor only stores the table, column, sort
' column and caption and loads no data, so the caller must call subrefresh to fill the grid.
' subrefresh runs the query through OleDb and binds the result to both the grid and the navigator.
' The add and edit actions open dialogs and then call subrefresh again, while the pick action
' returns the value through shared y_n and getdet(0).
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmGridOneF
	Inherits System.Windows.Forms.Form
	
	Public tblName As String
	Public filedName As String
	Public maxLen As Integer
	Public SortfiledName As String
	''' <summary>
	''' When empty, subrefresh builds a default query and stores it here, so later refreshes rerun
	''' that same query even if tblName changes.
	''' </summary>
	Public sql As String = ""
	Public GridAction As CellDoubleClickAction
    ''' <summary>
    ''' An empty value makes subrefresh fall back to the shared cnString.
    ''' </summary>
    Public FrmCnString As String = ""

    ''' <summary>
    ''' len becomes the text box limit in the add dialog, and head is used as both the label text
    ''' and the window caption.
    ''' </summary>
    Public Sub New(ByVal len As Integer, ByVal tbl As String, ByVal filed As String, ByVal head As String, ByVal sortf As String)
		MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
		maxLen = len
        tblName = tbl
        filedName = filed
		SortfiledName = sortf
		l1.Text = head
        Me.Text = l1.Text
	End Sub
	
	Private Sub cmdUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUp.Click
		Close()
	End Sub
	
	Private Sub frm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
		Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
		Select Case KeyCode
			Case System.Windows.Forms.Keys.Escape
                Close()
        End Select
	End Sub
	
	Sub subrefresh()
		
		Try
            If FrmCnString = "" Then FrmCnString = cnString
            ' For example, tbl "Cities" and sortf "Name" give "SELECT * FROM Cities ORDER BY
            ' Name".
            If sql = "" Then sql = "SELECT * FROM " & tblName & " ORDER BY " & SortfiledName
            Dim adapter As New OleDb.OleDbDataAdapter(sql, FrmCnString)
			Dim dataSet As New DataSet
            adapter.Fill(dataSet)
            Dim dataTable As DataTable = dataSet.Tables(0)
            Dim bindingSource1 As New BindingSource
            bindingSource1.DataSource = dataTable
            ' Because the navigator and the grid share one BindingSource, moving with the
            ' navigator moves the grid's current row.
            Me.BindingNavigator1.BindingSource = bindingSource1
            ' Only the designer column COL1 is shown, and it is bound to filedName.
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.DataSource = bindingSource1
            DataGridView1.Columns("COL1").DataPropertyName = filedName
            DataGridView1.RowTemplate.Height = 30
		Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
		End Try
	End Sub
	
	
	Private Sub frm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
		' Each key press that reaches the form is marked handled.
		e.Handled = True
	End Sub
	
	Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            Dim frm As New frmAddRecOneF
            frm.tblName = tblName
            frm.filedName = filedName
            frm.txtVal.MaxLength = maxLen
            frm.ShowDialog()
            ' Reloads after the dialog closes, whatever its outcome.
            subrefresh()
        Catch ex As Exception
            Me.Cursor = Windows.Forms.Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
	End Sub
	Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on a header picks no row.
        If e.RowIndex < 0 Then Exit Sub
        Try
            If GridAction = CellDoubleClickAction.EditRec Then
                Dim frm As New frmEditRec
                frm.Isnum = False
                frm.tblName = tblName
                frm.filedName = filedName
                ' The same column is passed as both the field to change and the WHERE field, with
                ' the current cell value as orgStr.
                frm.WHEREFiledName = filedName
                frm.orgStr = DataGridView1.CurrentRow.Cells("COL1").Value
                frm.txtVal.Text = DataGridView1.CurrentRow.Cells("COL1").Value
                frm.ShowDialog()
                subrefresh()
            ElseIf GridAction = CellDoubleClickAction.GetRec Then
                ' Passes the pick back through shared y_n and getdet(0), and DialogResult.Yes
                ' tells a ShowDialog caller that a value was chosen.
                y_n = "yes"
                getdet(0) = DataGridView1.CurrentRow.Cells("COL1").Value
                Me.DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()
            ElseIf GridAction = CellDoubleClickAction.Other Then
                'custom
            End If

        Catch ex As Exception
            ' Restores the cursor before showing the error.
            Me.Cursor = Windows.Forms.Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
