' Stands in for the CrystalDecisions report renderer, printer and viewer (plain stand-in, no layouts):
' PrintToPrinter writes a text page per copy into the "printed" folder beside the program, and the
' viewer shows the rows of the report's data source.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Friend Table As DataTable
        Private reportName As String
        Public ReadOnly Property PrintOptions As New PrintOptions
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Private Shared pageCount As Integer

        Public Sub Load(ByVal path As String)
            If Not File.Exists(path) Then Throw New FileNotFoundException("Load report failed.", path)
            reportName = IO.Path.GetFileName(path.Replace("\", "/"))
        End Sub

        Public Sub SetDataSource(ByVal dataSource As DataTable)
            Table = dataSource
        End Sub

        ''' <summary>
        ''' collated, startPageN and endPageN are ignored here; Crystal Reports uses them to collate
        ''' the copies and to bound the printed page range.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim folder As String = IO.Path.Combine(Application.StartupPath, "printed")
            Directory.CreateDirectory(folder)
            Dim text As New System.Text.StringBuilder
            text.AppendLine("Report: " & If(reportName, Me.GetType().Name))
            text.AppendLine("Printer: " & PrintOptions.PrinterName)
            For Each o As TextObject In ReportDefinition.ReportObjects.Items.Values
                text.AppendLine(o.Name & ": " & o.Text)
            Next
            If Table IsNot Nothing Then
                For Each row As DataRow In Table.Rows
                    Dim fields As New List(Of String)
                    For Each col As DataColumn In Table.Columns
                        If col.DataType IsNot GetType(Byte()) Then fields.Add(col.ColumnName & "=" & row(col).ToString())
                    Next
                    text.AppendLine(String.Join(vbTab, fields))
                Next
            End If
            For i As Integer = 1 To nCopies
                pageCount += 1
                File.WriteAllText(IO.Path.Combine(folder, Format(Now, "yyyyMMdd-HHmmss-fff") & "-" & pageCount & ".txt"), text.ToString())
            Next
        End Sub
    End Class

    ' The base of the program's own report classes.
    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class PrintOptions
        Public Property PrinterName As String = ""
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property ReportObjects As New ReportObjects
    End Class

    ' Without a layout, a named text object is made when first asked for; its text goes on the page.
    Public Class ReportObjects
        Friend Items As New Dictionary(Of String, TextObject)

        Default Public ReadOnly Property Item(ByVal name As String) As TextObject
            Get
                If Not Items.ContainsKey(name) Then Items(name) = New TextObject With {.Name = name}
                Return Items(name)
            End Get
        End Property
    End Class

    Public Class TextObject
        Public Property Name As String
        Public Property Text As String = ""
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits DataGridView

        ''' <summary>
        ''' These flags change nothing here, unlike Crystal's viewer, where they show or hide its
        ''' toolbar buttons and group tree.
        ''' </summary>
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property DisplayGroupTree As Boolean = True
        Private report As Object

        Public Sub New()
            Me.ReadOnly = True
            AllowUserToAddRows = False
        End Sub

        ''' <summary>
        ''' Only a ReportDocument is taken here, and any other value makes the cast throw; Crystal's
        ''' viewer also accepts a report file path.
        ''' </summary>
        Public Property ReportSource As Object
            Get
                Return report
            End Get
            Set(ByVal value As Object)
                report = value
                DataSource = DirectCast(value, CrystalReports.Engine.ReportDocument).Table
            End Set
        End Property
    End Class

End Namespace
