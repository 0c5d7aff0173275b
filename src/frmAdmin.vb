Option Strict Off
Option Explicit On
Friend Class frmAdmin
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Reads the Configurations table through cnString and clears both password boxes; any failure
    ''' in the query is caught and shown as a message.
    ''' </summary>
    Sub databind()
        Dim dsTmp As System.Data.DataSet
        Dim sdata As String
        Dim da As System.Data.OleDb.OleDbDataAdapter
        Dim MyTable As DataTable
        Try
            sdata = "SELECT * FROM Configurations"
            da = New System.Data.OleDb.OleDbDataAdapter(sdata, cnString)

            dsTmp = New DataSet

            da.Fill(dsTmp)

            MyTable = dsTmp.Tables(0)

            ' Only the password's hash is kept, and it is not shown: the boxes start empty.
            AdminPass.Text = ""
            AdminPass1.Text = ""

            dsTmp.Dispose()
            da.Dispose()

        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbNewLine & ex.Message)
        End Try
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Dim sql As String
        ' Saving needs both boxes filled: focus moves to the first empty one and nothing is
        ' written.
        If AdminPass.Text = "" Then
            AdminPass.Focus()
            Exit Sub
        End If

        If AdminPass1.Text = "" Then
            AdminPass1.Focus()
            Exit Sub
        End If


        ' On a mismatch both boxes are cleared, so the user types the password twice again.
        If AdminPass.Text <> AdminPass1.Text Then
            CMsgBox("סיסמאת לא זהות")
            AdminPass.Text = ""
            AdminPass1.Text = ""
            AdminPass.Focus()
            Exit Sub
        End If

        ' The UPDATE has no WHERE clause, so every Configurations row gets the hash; only
        ' HashPass's output is passed as the ? parameter, never the typed text. The form closes
        ' only when ExecuteData reports success.
        sql = "UPDATE Configurations SET AdminPass=?"
        If ExecuteData(sql, "", HashPass(AdminPass.Text)) Then
            MyFlashBox("נשמר", 1000)
            Me.Close()
        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' y_n is read back after the dialog closes, so it is cleared first to keep an old value from
    ''' carrying over.
    ''' </summary>
    Private Sub cmdNextBarcodeNumerator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNextBarcodeNumerator.Click
        Try
            y_n = ""
            Dim f As New frmInputBox
            f.TextNum = True
            f.Label1.Text = "הקש ערך התחלתי"
            If f.ShowDialog = DialogResult.Yes Then
                ' Only a start above zero goes on; zero or a negative value cancels.
                If CLng(y_n) > 0 Then

                Else
                    IMsgBox("הפעולה בוטלה")
                    Exit Sub
                End If
            Else
                IMsgBox("הפעולה בוטלה")
                Exit Sub
            End If

            ' The delete's result is not checked, so the reseed runs even if the delete fails.
            ExecuteData("delete from numerator", "")

            ' Identity (seed,1) with y_n = 500 makes the next inserted LineID 500, then 501.
            Dim str As String = "ALTER TABLE numerator ALTER COLUMN LineID Identity (" & y_n & ",1)"
            If ExecuteData(str, "") Then
                IMsgBox("נשמר" & vbNewLine & "החל מ-" & y_n)
            End If

        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbNewLine & ex.Message)
        End Try
    End Sub
End Class
