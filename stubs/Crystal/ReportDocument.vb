' Stands in for Crystal Reports' CrystalDecisions.CrystalReports.Engine.ReportDocument. There is no
' report engine: the document keeps the file it loaded and what the caller sets on it.
Imports System.IO
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>A report file with its formula values, selection formula and one connection (the
    ''' program's reports read Vw_ReceiptData only); ToString is the text the viewer shows.</summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property FileName As String = ""
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public Property RecordSelectionFormula As String = ""
        Public ReadOnly Property DataSourceConnections As ConnectionInfo() = {New ConnectionInfo}

        ''' <summary>
        ''' Here Load only checks that the file exists and keeps its full path, without reading the
        ''' report. Crystal Reports opens and parses the file, and for a missing file it raises its
        ''' own LoadSaveReportException rather than FileNotFoundException.
        ''' </summary>
        Public Sub Load(ByVal filename As String)
            If Not File.Exists(filename) Then Throw New FileNotFoundException("Report file not found: " & filename, filename)
            _FileName = Path.GetFullPath(filename)
        End Sub

        Public Sub SetDatabaseLogon(ByVal user As String, ByVal password As String, ByVal server As String, ByVal database As String, ByVal flag As Boolean)
            For Each c In DataSourceConnections
                c.ServerName = server : c.DatabaseName = database : c.UserID = user : c.Password = password
            Next
        End Sub

        Public Overrides Function ToString() As String
            Dim s As New Text.StringBuilder
            s.AppendLine("Report: " & If(FileName = "", "(no file loaded)", FileName))
            s.AppendLine("Record selection: " & RecordSelectionFormula)
            s.AppendLine("Formula fields:")
            For Each f In DataDefinition.FormulaFields
                s.AppendLine("  " & f.Name & " = " & f.Text)
            Next
            For Each c In DataSourceConnections
                s.AppendLine("Connection: server " & c.ServerName & ", database " & c.DatabaseName & ", " &
                             If(c.IntegratedSecurity, "integrated security", "user " & c.UserID))
            Next
            Return s.ToString()
        End Function
    End Class

    ''' <summary>The report's definitions; only its formula fields are kept.</summary>
    Public Class DataDefinition
        Public ReadOnly Property FormulaFields As New FormulaFieldDefinitions
    End Class

    ''' <summary>Formula fields by name (case-insensitive), added when first named.</summary>
    Public Class FormulaFieldDefinitions
        Implements IEnumerable(Of FormulaFieldDefinition)
        Private ReadOnly fields As New List(Of FormulaFieldDefinition)

        Default Public ReadOnly Property Item(ByVal name As String) As FormulaFieldDefinition
            Get
                Dim f = fields.Find(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
                ' Here a name the report lacks is added as a new empty formula. Crystal Reports
                ' throws for a formula field the report does not define.
                If f Is Nothing Then f = New FormulaFieldDefinition(name) : fields.Add(f)
                Return f
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of FormulaFieldDefinition) Implements IEnumerable(Of FormulaFieldDefinition).GetEnumerator
            Return fields.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            Return fields.GetEnumerator()
        End Function
    End Class

    ''' <summary>One named formula and its text.</summary>
    Public Class FormulaFieldDefinition
        Public ReadOnly Property Name As String
        Public Property Text As String = ""

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class

End Namespace

Namespace CrystalDecisions.Shared

    ''' <summary>Where a report's data comes from: server, database and logon.</summary>
    Public Class ConnectionInfo
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""
        Public Property IntegratedSecurity As Boolean

        Public Sub SetConnection(ByVal server As String, ByVal database As String, ByVal integrated As Boolean)
            ServerName = server : DatabaseName = database : IntegratedSecurity = integrated
        End Sub

        Public Sub SetConnection(ByVal server As String, ByVal database As String, ByVal user As String, ByVal password As String)
            ServerName = server : DatabaseName = database : UserID = user : Me.Password = password : IntegratedSecurity = False
        End Sub
    End Class

End Namespace
