' Shows a two-column lookup grid over one database table, loads it through an OLE DB adapter, and
' lets the user filter, export, add, edit or pick a row. The constructor stores the table, column
' and sort names, and subrefresh then builds the query and binds the grid and navigator to one
' shared BindingSource. Results go back to the caller through the shared y_n and getdet values
' together with DialogResult: Yes with "add" or "get", and No with an empty y_n. Every add or edit
' dialog is followed by subrefresh, so the grid reloads from the database.
Imports System.Data.OleDb

Friend Class frmGridTwoF
    Inherits System.Windows.Forms.Form
    Public tblName As String
    Public filedNum As String
    Public filedName As String
    Public maxLen As Integer
    Public SortfiledName As String
    ''' <summary>
    ''' When empty, subrefresh builds the query from tblName and SortfiledName and stores it here,
    ''' so later refreshes reuse that text.
    ''' </summary>
    Public sql As String = ""
    Public AutoNum As Boolean = True
    ''' <summary>
    ''' A value of -1 means none was set, and cmdAdd then limits the first field to 10 characters.
    ''' </summary>
    Public maxlenF1 As Integer = -1
    Public Isnum As Boolean = True
    Public GridAction As CellDoubleClickAction
    ''' <summary>
    ''' When empty, it takes cnString on the first refresh and keeps it; the one-field add form and
    ''' the edit form receive it too.
    ''' </summary>
    Public FrmCnString As String = ""
    Public SpecialAdd As Boolean = False
    Private Sub cmdUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUp.Click
        y_n = ""
        DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub frmGridTwoF_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Integer = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                y_n = ""
                DialogResult = System.Windows.Forms.DialogResult.No
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' filed0 is bound to column COL1 and filedA to COL2, and len caps the text length for the
    ''' second field; head becomes both the label and the window title.
    ''' </summary>
    Sub New(ByVal len As Integer, ByVal tbl As String, ByVal filed0 As String, ByVal filedA As String, ByVal head As String, ByVal sortf As String)

        InitializeComponent()
        maxLen = len
        tblName = tbl
        filedName = filedA
        filedNum = filed0
        SortfiledName = sortf
        Label1.Text = head
        Me.Text = Label1.Text
    End Sub
    Sub subrefresh()
        Dim oleAdp As OleDbDataAdapter
        Dim DS As DataSet
        Dim DT As DataTable
        Dim dbSource As BindingSource
        Try


            ' A load error is shown and leaves the grid as it was.
            If FrmCnString = "" Then FrmCnString = cnString
            ' For example, tbl "Cities" and sortf "Name" give "SELECT * FROM Cities ORDER BY
            ' Name".
            If sql = "" Then sql = "SELECT * FROM " & tblName & " ORDER BY " & SortfiledName
            oleAdp = New OleDbDataAdapter(sql, FrmCnString)
            DS = New DataSet
            oleAdp.Fill(DS)
            DT = DS.Tables(0)
            dbSource = New BindingSource
            dbSource.DataSource = DT
            BindingNavigator1.BindingSource = dbSource
            ' Turning off auto-generation keeps only the designer's COL1 and COL2 columns, so any
            ' other columns returned by the query stay hidden.
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.Columns("COL1").DataPropertyName = filedNum
            DataGridView1.Columns("COL2").DataPropertyName = filedName
            DataGridView1.DataSource = dbSource

        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub
  
    Private Sub frmGridTwoF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Every key press that reaches this handler is marked handled.
        e.Handled = True
    End Sub


    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Try
            ' In this mode the caller does the adding: the form closes with Yes and y_n set to
            ' "add".
            If SpecialAdd Then
                y_n = "add"
                DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()
            Else
                ' AutoNum asks only for the second field's value; otherwise both values are
                ' entered, labelled with the grid's column headers.
                If AutoNum Then
                    Dim f As New frmAddRecOneF
                    f.FrmCnString = FrmCnString
                    f.tblName = tblName
                    f.txtVal.MaxLength = maxLen
                    f.filedName = filedName
                    f.ShowDialog()
                    subrefresh()
                Else
                    Dim f As New frmAddRecTwoF
                    f.Isnum = Isnum
                    f.tblName = tblName
                    f.filed1 = filedNum
                    f.filed2 = filedName
                    f.l1.Text = DataGridView1.Columns("COL1").HeaderText
                    f.l2.Text = DataGridView1.Columns("COL2").HeaderText
                    f.f2.MaxLength = maxLen
                    If maxlenF1 = -1 Then
                        f.f1.MaxLength = 10
                    Else
                        f.f1.MaxLength = maxlenF1
                    End If
                    f.ShowDialog()
                    subrefresh()
                End If
            End If
        Catch ex As Exception
            ' Errors here only reset the cursor and are otherwise dropped.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on a header picks no row.
        If e.RowIndex < 0 Then Exit Sub
        Try
            If GridAction = CellDoubleClickAction.EditRec Then
                ' Editing needs UserAllowUpd, and the row's COL1 value is passed as orgStr so the
                ' edit form can find the row by the COL1 field.
                If Not UserAllowUpd Then Exit Sub
                Dim f As New frmEditRec
                f.FrmCnString = FrmCnString
                f.Isnum = Isnum
                f.tblName = tblName
                f.txtVal.MaxLength = maxLen
                f.filedName = filedName
                f.WHEREFiledName = DataGridView1.Columns("COL1").DataPropertyName
                f.orgStr = CStr(DataGridView1.CurrentRow.Cells("COL1").Value)
                f.txtVal.Text = CStr(DataGridView1.CurrentRow.Cells("COL2").Value)
                f.ShowDialog()
                subrefresh()
            ElseIf GridAction = CellDoubleClickAction.GetRec Then
                ' When SpecialAdd is on, picking a row also needs UserAllowUpd.
                If SpecialAdd And Not UserAllowUpd Then Exit Sub
                y_n = "get"
                getdet(0) = CStr(DataGridView1.CurrentRow.Cells("COL1").Value)
                getdet(1) = CStr(DataGridView1.CurrentRow.Cells("COL2").Value)
                DialogResult = Windows.Forms.DialogResult.Yes
                Me.Close()
            ElseIf GridAction = CellDoubleClickAction.Other Then

            End If
        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cmdXLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXLS.Click
        ' The form stays disabled while the export runs, so no other button can act on the grid
        ' meanwhile.
        Enabled = False
        writexls(DataGridView1, Me, True, 0, 0, 0)
        Enabled = True
    End Sub

    Private Sub cmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFilter.Click
        Try
            ' Clearing y_n first means a cancelled input box cannot reuse an older value.
            y_n = ""
            Dim f As New frmInputBox
            f.Label1.Text = vbCrLf + "תאור מכיל"
            f.TextNum = False
            f.Text1.MaxLength = 50
            If f.ShowDialog = Windows.Forms.DialogResult.Yes Then
                ' Each space-separated word must appear in the field. For example, "tel aviv" with
                ' filedName "Name" gives "Name like '%tel%' AND Name like '%aviv%'". Two spaces in
                ' a row give an empty word whose '%%' matches any value.
                If y_n.Split(" "c).Length > 1 Then
                    Dim afilter() As String = y_n.Split(" "c)
                    Dim filtername As String = ""
                    For I As Integer = 0 To afilter.Length - 1
                        ' Single quotes are doubled, so o'neil becomes '%o''neil%' inside the
                        ' filter string.
                        filtername += filedName & " like '%" & Replace(afilter(I), "'", "''") & "%'"
                        If I <> afilter.Length - 1 Then filtername += " AND "
                    Next I
                    BindingNavigator1.BindingSource.Filter = filtername
                Else
                    BindingNavigator1.BindingSource.Filter = filedName & " like '%" & Replace(y_n, "'", "''") & "%'"
                End If
            End If

        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNo.Click
        Try
            y_n = ""
            ' Emptying getdet lets the caller see that no row was picked.
            getdet(0) = ""
            getdet(1) = ""
            DialogResult = Windows.Forms.DialogResult.No
            Me.Close()
        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
