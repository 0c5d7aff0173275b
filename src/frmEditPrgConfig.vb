' Edits the program's configuration, held in the PrgConf and LblConf tables. databind loads the
' first PrgConf row into a text box and Yes/No radio pairs, and loads the LblConf rows into the
' grid. cmdOk_Click writes the grid back with one UPDATE per row, keyed by sortindex, then writes
' the radio and text state back as a single PrgConf UPDATE. The form's controls carry the values
' between loading and saving. Cancel and Escape close the form without writing.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Friend Class frmEditPrgConfig
    Inherits System.Windows.Forms.Form

    Sub SetLbl()

    End Sub

    Private Sub frmEditPrgConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLbl()
    End Sub

    ''' <summary>
    ''' Escape behaves like Cancel: it closes the form and nothing is saved.
    ''' </summary>
    Private Sub frmEditPrgConfig_KeyDown(ByVal eventSender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim KeyCode As System.Windows.Forms.Keys = e.KeyCode

        Select Case KeyCode
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Label rows are written before PrgConf. If an exception occurs partway, the rows already
    ''' updated stay changed, and the catch only reports the message.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Try
            Dim sql As String
            Dim i As Integer
            ' The value is forced to 1 or 3 before it is put into SQL unquoted. For example, ""
            ' and "2" both become "1".
            If TxtBarcodeFiled.Text = "" Then TxtBarcodeFiled.Text = "1"
            If TxtBarcodeFiled.Text <> "1" And TxtBarcodeFiled.Text <> "3" Then TxtBarcodeFiled.Text = "1"

            For i = 0 To DataGridView1.RowCount - 1
                ' Single quotes are doubled so the text stays inside the SQL literal, so O'Neil is
                ' sent as O''Neil. Val turns the sortindex text into a number, and non-numeric
                ' text gives 0.
                sql = "UPDATE  LblConf set custLbl='" _
                & Replace(DataGridView1.Rows(i).Cells("custLbl").Value.ToString, "'", "''") _
                & "' where sortindex=" & Val(DataGridView1.Rows(i).Cells("sortindex").Value.ToString)

                ExecuteData(sql, "")
            Next
            ' This UPDATE has no WHERE clause, so it sets every row in PrgConf.
            sql = "UPDATE PrgConf SET CustomerName='" _
            & Replace(CustomerName.Text, "'", "''") & "', "
            ' Only a checked Yes button writes true. A checked No, or neither button, writes
            ' false.
            If HasExpertYes.Checked = True Then sql += "HasExpert=true, " Else sql += "HasExpert=false, "

            If HasShekelYes.Checked = True Then sql += "HasShekel=true, " Else sql += "HasShekel=false, "
            If Has2DYes.Checked = True Then sql += "Has2D=true, " Else sql += "Has2D=false, "
            If hasDataYes.Checked = True Then sql += "hasData=true, " Else sql += "hasData=false, "
            If AutoBarcodeYes.Checked = True Then sql += "AutoBarcode=true, " Else sql += "AutoBarcode=false, "
            If DeleteXlsYes.Checked = True Then sql += "DeleteXls=true, " Else sql += "DeleteXls=false, "
            If RHHHyes.Checked = True Then sql += "HHH=true, " Else sql += "HHH=false, "
            If hhhBarcodeYes.Checked = True Then sql += "hhhBarcode=true, " Else sql += "hhhBarcode=false, "
            If hasDelYes.Checked = True Then sql += "hasDel=true, " Else sql += "hasDel=false, "
            If idfYes.Checked = True Then sql += "idf=true, " Else sql += "idf=false, "

            ' This is the last assignment, so it has no trailing comma.
            sql += "BarcodeFiled=" & TxtBarcodeFiled.Text


            ' The flash message appears only when ExecuteData returns True, but the form closes in
            ' either case.
            If ExecuteData(sql, "") Then
                MyFlashBox("הנתונים נשמרו", 1000)
            End If
            Cursor = Windows.Forms.Cursors.Default
            Me.Close()
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only row 0 of PrgConf is read. If the table is empty, Rows(0) throws and the catch shows the
    ''' error.
    ''' </summary>
    Sub databind()
        Try
            Dim da As OleDbDataAdapter
            Dim ds As DataSet
            Dim dt As DataTable
            Dim sql As String

            sql = "SELECT * FROM PrgConf"

            da = New OleDbDataAdapter(sql, cnString)
            ds = New DataSet
            da.Fill(ds)
            dt = ds.Tables(0)

            CustomerName.Text = dt.Rows(0).Item("CustomerName").ToString
            ' Each boolean column checks either the Yes or the No button of its pair.
            If dt.Rows(0).Item("HasExpert") = True Then HasExpertYes.Checked = True Else HasExpertNo.Checked = True
            If dt.Rows(0).Item("HasShekel") = True Then HasShekelYes.Checked = True Else HasShekelNo.Checked = True
            If dt.Rows(0).Item("hasData") = True Then hasDataYes.Checked = True Else hasDataNo.Checked = True
            If dt.Rows(0).Item("Has2D") = True Then Has2DYes.Checked = True Else Has2DNo.Checked = True
            If dt.Rows(0).Item("AutoBarcode") = True Then AutoBarcodeYes.Checked = True Else AutoBarcodeNo.Checked = True
            If dt.Rows(0).Item("DeleteXls") = True Then DeleteXlsYes.Checked = True Else DeleteXlsNo.Checked = True
            If dt.Rows(0).Item("hasDel") = True Then hasDelYes.Checked = True Else hasDelNo.Checked = True
            If dt.Rows(0).Item("HHH") = True Then RHHHyes.Checked = True Else RHHHno.Checked = True
            If dt.Rows(0).Item("hhhBarcode") = True Then hhhBarcodeYes.Checked = True Else hhhBarcodeNo.Checked = True
            If dt.Rows(0).Item("idf") = True Then idfYes.Checked = True Else idfNo.Checked = True

            TxtBarcodeFiled.Text = dt.Rows(0).Item("BarcodeFiled").ToString


            ds.Dispose()
            da.Dispose()


            Dim da2 As OleDbDataAdapter
            Dim ds2 As DataSet
            Dim dt2 As DataTable
            Dim source2 As BindingSource
            ' Sorting by sortindex keeps the grid in a stable order. Because AutoGenerateColumns
            ' is off, the grid shows only its predefined columns, and cmdOk_Click reads those
            ' columns by the names custLbl and sortindex.
            da2 = New OleDbDataAdapter("select * from LblConf order by sortindex", cnString)
            ds2 = New DataSet
            da2.Fill(ds2)
            dt2 = ds2.Tables(0)
            source2 = New System.Windows.Forms.BindingSource
            source2.DataSource = dt2
            Me.DataGridView1.AutoGenerateColumns = False
            Me.DataGridView1.DataSource = source2
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub CustomerName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CustomerName.KeyPress
        ' Enter moves focus on as Tab does.
        If Asc(e.KeyChar) = Keys.Return Then
            Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' Digits 0-9 pass, and so do control characters below 32 such as Backspace (8). Other
    ''' printable characters, such as "a" (97), are discarded. cmdOk_Click still restricts the saved
    ''' value to 1 or 3.
    ''' </summary>
    Private Sub TxtBarcodeFiled_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtBarcodeFiled.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If Not (KeyAscii >= 48 And KeyAscii <= 57) And KeyAscii >= 32 Then
            e.Handled = True
        End If
    End Sub
End Class
