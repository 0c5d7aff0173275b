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
    ''' <summary>What to do in the next other modal windows (fill them, click); with none queued they are closed.</summary>
    Public ReadOnly Acts As New Queue(Of Action(Of Form))
    Private WithEvents Ticker As New Timer With {.Interval = 30}

    Public ReadOnly Property Dir As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>
    ''' A fresh database, a Conf.DAT that names it and holds no other settings, then Restart.
    ''' </summary>
    Public Sub Start(Optional ByVal sql As String = "")
        Messages.Clear() : Inputs.Clear() : Acts.Clear() : AnswerYes = True
        gm = False : DefaultQty = 1
        Dim db As String = Path.Combine(Dir, "ValrebexBooks.mdb")
        File.Delete(db)
        Using cn As New SqliteConnection("Data Source=" & db)
            cn.Open()
            Using cmd As New SqliteCommand(File.ReadAllText(FindUp("src/schema.sql")) & sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        File.WriteAllText(Path.Combine(Dir, "Conf.DAT"), Dir & "\ValrebexBooks.mdb" & vbCrLf)
        Restart()
    End Sub

    ''' <summary>
    ''' What Main does after nextt, on the Conf.DAT and database there are.
    ''' </summary>
    Public Sub Restart()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            f.Dispose()
        Next
        Using fil As New StreamReader(Path.Combine(Dir, "Conf.DAT"), System.Text.Encoding.Default)
            dbPath = fil.ReadLine
            readConfFile(fil)
        End Using
        If gbpath = "" Then gbpath = Dir & "\gb"
        LoadJobArr()
        dbFileName = Mid(dbPath, InStrRev(dbPath, "\") + 1) : dbPath = Left(dbPath, Math.Max(InStrRev(dbPath, "\") - 1, 0))
        cnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbPath & "\" & dbFileName & ";Jet OLEDB:Database Password=<DB_PASSWORD>;Persist Security Info=False"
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
        Dim open As List(Of Form) = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList
        For Each f As Form In open
            If TypeOf f Is frmMsgbox Then
                Messages.Add(CType(f, frmMsgbox).msg.Text)
                f.Close()
            ElseIf TypeOf f Is frmInputBox Then
                Dim b As frmInputBox = f
                If Inputs.Count > 0 Then b.Text1.Text = Inputs.Dequeue() : b.cmdOk.PerformClick() Else b.cmdCancel.PerformClick()
            ElseIf f.GetType.Name = "MessageBoxForm" Then
                Messages.Add(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.DialogResult = If(AnswerYes, DialogResult.Yes, DialogResult.No)
            End If
        Next
        ' Any other modal window on top gets the next of Acts (after this tick, so the dialogs it
        ' opens are answered too), or is closed.
        Dim top As Form = open.LastOrDefault
        If top Is Nothing OrElse TypeOf top Is frmMsgbox OrElse TypeOf top Is frmInputBox OrElse top.GetType.Name = "MessageBoxForm" Then Exit Sub
        If Acts.Count > 0 And Not TypeOf top Is frmFlashBox Then
            Dim act As Action(Of Form) = Acts.Dequeue()
            top.BeginInvoke(Sub() act(top))
        Else
            top.Close()
        End If
    End Sub
End Module
