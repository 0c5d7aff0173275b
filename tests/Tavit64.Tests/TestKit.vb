Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as Module1.Main does after its licence check, on a new database made from
''' src/schema.sql, and answers the dialogs the program opens.
''' </summary>
Public Module TestKit
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Inputs As New Queue(Of String)
    ''' <summary>Answer to MsgBox questions: True clicks Yes.</summary>
    Public AnswerYes As Boolean = True
    ''' <summary>Called with each other open dialog, to fill and close it.</summary>
    Public OnDialog As Action(Of Form)
    Private WithEvents Ticker As New Timer With {.Interval = 30}

    Public ReadOnly Property Dir As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>
    ''' A fresh database and settings, then what Main does after nextt.
    ''' </summary>
    Public Sub Start(Optional ByVal sql As String = "")
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            f.Dispose()
        Next
        Messages.Clear() : Inputs.Clear() : AnswerYes = True : OnDialog = Nothing
        Dim db As String = Path.Combine(Dir, "ValrebexBooks.mdb")
        File.Delete(db)
        File.Delete(Path.Combine(Dir, "Conf.DAT"))
        Using cn As New SqliteConnection("Data Source=" & db)
            cn.Open()
            Using cmd As New SqliteCommand(File.ReadAllText(FindUp("src/schema.sql")) & sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Module1.dbPath = Dir & "\ValrebexBooks.mdb"
        dbFileName = Mid(dbPath, InStrRev(dbPath, "\") + 1) : dbPath = Left(dbPath, InStrRev(dbPath, "\") - 1)
        cnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbPath & "\" & dbFileName & ";Persist Security Info=False"
        LoadJobArr()
        GetPrgConf()
        LoadLblConf()
        UpdateNewCopyTbl()
        MainForm = New frmMainNew
        Ticker.Start()
    End Sub

    Public Function FindUp(ByVal rel As String) As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(d, rel))
            d = Path.GetDirectoryName(d)
        End While
        Return Path.Combine(d, rel)
    End Function

    ''' <summary>
    ''' Rows of a query on the program's database.
    ''' </summary>
    Public Function Rows(ByVal sql As String) As DataRowCollection
        Dim ds As New DataSet
        Call New SqliteDataAdapter(sql, "Data Source=" & Path.Combine(Dir, "ValrebexBooks.mdb")).Fill(ds)
        Return ds.Tables(0).Rows
    End Function

    ''' <summary>
    ''' Lets the window's events run for a moment.
    ''' </summary>
    Public Sub Pump(Optional ByVal ms As Integer = 200)
        Dim t As Date = Now.AddMilliseconds(ms)
        While Now < t
            Application.DoEvents()
        End While
    End Sub

    ''' <summary>
    ''' Closes message boxes (keeping their text), answers input boxes from Inputs and questions
    ''' with AnswerYes.
    ''' </summary>
    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If Not f.Modal Then Continue For
            If TypeOf f Is frmMsgbox Then
                Messages.Add(CType(f, frmMsgbox).msg.Text)
                f.Close()
            ElseIf TypeOf f Is frmInputBox Then
                Dim b As frmInputBox = f
                If Inputs.Count > 0 Then b.Text1.Text = Inputs.Dequeue() : b.cmdOk.PerformClick() Else b.cmdCancel.PerformClick()
            ElseIf f.GetType.Name = "MessageBoxForm" Then
                Messages.Add(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.DialogResult = If(AnswerYes, DialogResult.Yes, DialogResult.No)
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(f)
            End If
        Next
    End Sub
End Module
