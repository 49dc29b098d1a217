' Stand-in for the Jet OLE DB provider ("Microsoft.Jet.OLEDB.4.0"), a Windows DLL that can't be had
' here. src/TestSimulator.vbproj compiles this file into the program where the real provider is
' missing, and then frmTest's OleDbConnection and OleDbCommand are these classes.
' The file that the connection string's Data Source names holds the SimTest table as plain text:
' a header row of the column names, then one row a record, comma-separated, fields quoted where
' they hold commas, quotes or line breaks.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.FileIO

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly sConnection As String
        Friend Columns As String()
        Friend Rows As List(Of String())

        Public Sub New(ByVal connectionString As String)
            sConnection = connectionString
        End Sub

        ''' <summary>
        ''' Reads the whole table; a missing or unreadable file throws here, as the provider does.
        ''' </summary>
        Public Sub Open()
            Dim sPath As String = Regex.Match(sConnection, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
            Using parser As New TextFieldParser(sPath)
                parser.SetDelimiters(",")
                parser.HasFieldsEnclosedInQuotes = True
                Columns = parser.ReadFields()
                If Columns Is Nothing Then Throw New InvalidOperationException("No SimTest table in " & sPath & ".")
                Rows = New List(Of String())
                While Not parser.EndOfData
                    Rows.Add(parser.ReadFields())
                End While
            End Using
        End Sub

        Public Sub Close()
            Rows = Nothing
        End Sub

        Friend Function ColumnIndex(ByVal sName As String) As Integer
            Dim i As Integer = Array.FindIndex(Columns, Function(c) String.Equals(c, sName, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New InvalidOperationException("No value given for one or more required parameters: unknown column [" & sName & "].")
            Return i
        End Function
    End Class

    Public Class OleDbCommand
        Private ReadOnly sCommand As String
        Private ReadOnly oConnection As OleDbConnection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            sCommand = cmdText
            oConnection = connection
        End Sub

        ''' <summary>
        ''' Answers "Select COUNT(*) from SimTest" with the number of records, and
        ''' "Select [column] from SimTest where ID =n" with that cell: DBNull.Value when it is empty,
        ''' Nothing when no record has that ID. Any other statement, table or column throws.
        ''' </summary>
        Public Function ExecuteScalar() As Object
            If oConnection Is Nothing OrElse oConnection.Rows Is Nothing Then Throw New InvalidOperationException("ExecuteScalar requires an open connection.")
            Dim m As Match = Regex.Match(sCommand, "^\s*Select\s+COUNT\(\*\)\s+from\s+(\w+)\s*$", RegexOptions.IgnoreCase)
            If m.Success Then
                CheckTable(m.Groups(1).Value)
                Return oConnection.Rows.Count
            End If
            m = Regex.Match(sCommand, "^\s*Select\s+\[([^\]]+)\]\s+from\s+(\w+)\s+where\s+ID\s*=\s*(-?\d+)\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New InvalidOperationException("Syntax error in query expression '" & sCommand & "'.")
            CheckTable(m.Groups(2).Value)
            Dim iColumn As Integer = oConnection.ColumnIndex(m.Groups(1).Value)
            Dim iId As Integer = oConnection.ColumnIndex("ID")
            For Each row As String() In oConnection.Rows
                If Val(row(iId)) = CLng(m.Groups(3).Value) Then
                    If iColumn >= row.Length OrElse row(iColumn) = "" Then Return DBNull.Value
                    Return row(iColumn)
                End If
            Next
            Return Nothing
        End Function

        Private Shared Sub CheckTable(ByVal sTable As String)
            If Not String.Equals(sTable, "SimTest", StringComparison.OrdinalIgnoreCase) Then
                Throw New InvalidOperationException("The Microsoft Jet database engine cannot find the input table or query '" & sTable & "'.")
            End If
        End Sub
    End Class

End Namespace
