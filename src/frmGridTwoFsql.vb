' Shows a two-column lookup grid of a table's rows and lets the user pick one. The parameterized
' constructor stores the table, key column, display column, sort column and heading. subrefresh
' then loads the rows into a DataTable and binds grid columns COL1 and COL2 to the key and display
' columns. In GetRec mode, double-clicking a row copies both cell values to getdet, sets y_n to
' "yes" and closes the form with DialogResult.Yes. subrefresh must run after these fields are set,
' because it builds its default query and bindings from them.
Imports System.Data.SqlClient

Friend Class frmGridTwoFsql
    Public tblName, filedNum, filedName As String
    Public maxLen As Integer
    Public SortfiledName As String
    ''' <summary>
    ''' When empty, subrefresh fills this once from tblName and SortfiledName; later calls reuse
    ''' that text even if those fields change.
    ''' </summary>
    Public sql As String = ""
    Public AutoNum As Boolean = True
    Public maxlenF1 As Integer = -1
    Public Isnum As Boolean = True
    Public GridAction As CellDoubleClickAction
    ''' <summary>
    ''' When empty, subrefresh falls back to cnSqlString and keeps that value.
    ''' </summary>
    Public FrmCnString As String = ""
    Dim dt As DataTable

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub


    ''' <summary>
    ''' len is stored in maxLen; head becomes both the label text and the window caption.
    ''' </summary>
    Public Sub New(ByVal len As Integer _
                 , ByVal tbl As String _
                 , ByVal filed0 As String _
                 , ByVal filedA As String _
                 , ByVal head As String _
                 , ByVal sortf As String _
        )
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        maxLen = len
        tblName = tbl
        filedName = filedA
        filedNum = filed0
        SortfiledName = sortf
        Label1.Text = head
        Me.Text = Label1.Text
    End Sub

    Private Sub cmdUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUp.Click
        Me.Close()
    End Sub

    Private Sub frmGridTwoF_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode
        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub


    Public Sub subrefresh()
        Try
            If FrmCnString = "" Then
                FrmCnString = cnSqlString
            End If

            If sql = "" Then
                sql = "SELECT * FROM " & tblName & " ORDER BY " & SortfiledName
            End If

            Dim cn As New SqlConnection(FrmCnString)
            Dim command As New SqlCommand(sql, cn)
            ' With auto-generation off, the grid shows only the designer's COL1 and COL2, bound by
            ' field name to the key and display columns.
            DataGridView1.AutoGenerateColumns = False
            DataGridView1.Columns("COL1").DataPropertyName = filedNum
            DataGridView1.Columns("COL2").DataPropertyName = filedName
            Dim reader As SqlDataReader
            Try
                cn.Open()
                reader = command.ExecuteReader()
                dt = New DataTable(tblName)
                ' Load reads every row before the reader closes. The Finally block closes the
                ' connection even when opening or reading fails, and the inner Catch shows that
                ' error's message.
                dt.Load(reader)
                DataGridView1.DataSource = dt

                reader.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                cn.Close()
            End Try

        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try

    End Sub

    Private Sub frmGridTwoF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Every key press the form receives is marked handled, so typed characters go no further.
        e.Handled = True
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        ' A double-click on a header picks no row.
        If e.RowIndex < 0 Then Exit Sub
        Try

            If GridAction = CellDoubleClickAction.EditRec Then

            ElseIf GridAction = CellDoubleClickAction.GetRec Then
                y_n = "yes"
                ' The picked values are left in getdet and y_n, outside this form, and the dialog
                ' returns Yes.
                getdet(0) = DataGridView1.CurrentRow.Cells("COL1").Value
                getdet(1) = DataGridView1.CurrentRow.Cells("COL2").Value
                Me.DialogResult = System.Windows.Forms.DialogResult.Yes
                Me.Close()
            ElseIf GridAction = CellDoubleClickAction.Other Then

            End If
        Catch ex As Exception
            ' Restores the default cursor before the error message is shown.
            Cursor = Cursors.Default
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

End Class
