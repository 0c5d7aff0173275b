''' <summary>
''' Lets the user edit the SQL Server connection settings held in shared variables outside this
''' class. Load copies those variables into the text boxes, and OK writes them back, saves them to
''' the Configurations table and rebuilds cnSqlString. Cancel and Escape close the form without
''' saving.
''' </summary>
Friend Class frmEditHHHConf

    Private Sub frm_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Dim KeyCode As System.Windows.Forms.Keys = eventArgs.KeyCode

        Select Case KeyCode

            Case System.Windows.Forms.Keys.Escape
                Me.Close()

        End Select
    End Sub


    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Try
            dbSqlName = txtdbSqlName.Text
            ServerName = txtServerName.Text
            Uid = txtUid.Text
            Pwd = txtPwd.Text
            ' Single quotes are doubled before being embedded in the SQL. With no WHERE clause,
            ' every row of Configurations is updated.
            ExecuteData("UPDATE Configurations SET ServerName='" & Replace(ServerName, "'", "''") & "', dbSqlName='" & Replace(dbSqlName, "'", "''") & "', Uid='" & Replace(Uid, "'", "''") & "', Pwd='" & Replace(Pwd, "'", "''") & "'", cnString)
            ' An empty password selects integrated security and ignores Uid. For example, server S
            ' and database D give "server=S;integrated security=sspi;database=D".
            If Pwd = "" Then
                cnSqlString = "server=" & ServerName & ";integrated security=sspi;database=" & dbSqlName
            Else
                cnSqlString = "server=" & ServerName & ";Database=" & dbSqlName & "; Uid=" & Uid & "; Pwd=" & Pwd & ";"
            End If
            Me.Close()
        Catch ex As Exception
            ' If saving fails, the shared variables already hold the new values, but cnSqlString
            ' is unchanged and the form stays open.
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub

    Private Sub frm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            txtdbSqlName.Text = dbSqlName
            txtServerName.Text = ServerName
            txtPwd.Text = Pwd
            txtUid.Text = Uid
        Catch ex As Exception
            CMsgBox("התקלה הבאה אירעה" & vbCrLf & ex.Message)
        End Try
    End Sub
End Class
