' Stand-in for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which Mono
' does not implement. It holds only the OleDb types and members that the program calls and hands the
' work to SQLite through Mono.Data.Sqlite: an ".mdb" file here is a SQLite database. The SQL stays as
' the program writes it in Jet's dialect and is translated on its way to SQLite; parameters are bound
' by position as OLE DB binds them, and the errors whose text the program tests keep Jet's words.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String = ""
        Friend Db As SqliteConnection

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Open()
            If Db IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            If ConnectionString = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim sSource As String = Regex.Match(ConnectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim
            ' Under MONO_IOMAP=all, Mono opens a file with the backslashes of its path turned into
            ' slashes, so C:\ExportData\AAPR\x.mdb is the file C:/ExportData/AAPR/x.mdb under the
            ' working folder, the one File.Copy writes. SQLite gets that same file, and like Jet it
            ' does not make one that is missing.
            Dim sFile As String = sSource.Replace("\", "/")
            If Not IO.File.Exists(sFile) Then Throw New Exception("Could not find file '" & sSource & "'.")
            Db = New SqliteConnection("Data Source=" & sFile)
            Db.Open()
        End Sub

        Public Sub Close()
            If Db IsNot Nothing Then Db.Close()
            Db = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' OLE DB ignores the names: the values fill the SQL's parameters in the order they were added.
    ''' </summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String = ""
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Run(Function(c) c.ExecuteReader()))
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        ''' <summary>
        ''' Runs the translated command. A name that SQLite finds in no table is what Jet makes of
        ''' it: the expression of the select-list item with that alias, or else a parameter.
        ''' </summary>
        Friend Function Run(Of T)(work As Func(Of SqliteCommand, T)) As T
            Dim sJet As String = CommandText
            Do
                Dim names As New List(Of String)
                Dim cmd As New SqliteCommand(Translate(sJet, names), Connection.Db)
                If names.Count > Parameters.Values.Count Then Throw New Exception("No value given for one or more required parameters.")
                Dim values As List(Of Object) = Parameters.Values.Take(names.Count).Select(AddressOf SqlValue).ToList
                CheckTypes(sJet, names, values)
                For i As Integer = 0 To names.Count - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Try
                    Return work(cmd)
                Catch ex As SqliteException When ex.Message.Contains("no such column: ")
                    Dim sName As String = ex.Message.Substring(ex.Message.IndexOf("no such column: ") + 16).Trim
                    Dim sNew As String = ResolveName(sJet, sName)
                    If sNew = sJet Then Throw
                    sJet = sNew
                Catch ex As SqliteException When ex.Message.Contains("UNIQUE constraint failed")
                    Throw New Exception("The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship. Change the data in the field or fields that contain duplicate data, remove the index, or redefine the index to permit duplicate entries and try again.")
                End Try
            Loop
        End Function

        Private Shared Function Tokens(sSql As String) As List(Of String)
            Return Regex.Matches(sSql, "'(?:[^']|'')*'|\[[^\]]*\]|@[\w.]+|\w+|\s+|.").Cast(Of Match).Select(Function(m) m.Value).ToList
        End Function

        ''' <summary>
        ''' Jet's dialect as the program writes it, turned into SQLite's. Each distinct parameter name
        ''' (@Name, [@Name]) becomes @p0, @p1, ... in the order it first appears; names gets them.
        ''' </summary>
        Private Shared Function Translate(sJet As String, names As List(Of String)) As String
            Dim tok As List(Of String) = Tokens(Regex.Replace(sJet, "^\s*Delete\s+\*", "Delete", RegexOptions.IgnoreCase))
            Dim sb As New Text.StringBuilder
            ' One entry per open parenthesis: whether it is IIf's, and how many commas it has seen.
            Dim parens As New Stack(Of Integer())
            Dim inGroupBy As Boolean = False
            For i As Integer = 0 To tok.Count - 1
                Dim s As String = tok(i)
                Dim sPrev As String = Neighbour(tok, i, -1), sNext As String = Neighbour(tok, i, 1)
                Dim sParam As String = Nothing
                If s.StartsWith("@") Then
                    sParam = s
                ElseIf s.StartsWith("[@") Then
                    sParam = s.Substring(1, s.Length - 2)
                ElseIf s.StartsWith("[") AndAlso s.Contains(".") Then
                    s = s.Replace(".", "].[")                          ' [Table.Column]
                ElseIf s.Equals("True", StringComparison.OrdinalIgnoreCase) Then
                    s = "-1"
                ElseIf s.Equals("False", StringComparison.OrdinalIgnoreCase) Then
                    s = "0"
                ElseIf s = "&" OrElse (s = "+" AndAlso (sPrev.StartsWith("'") OrElse sNext.StartsWith("'"))) Then
                    s = "||"
                ElseIf s = "/" Then
                    s = "*1.0/"                                        ' Jet divides in floating point
                ElseIf s = "(" Then
                    parens.Push({If(sPrev.Equals("IIf", StringComparison.OrdinalIgnoreCase), 1, 0), 0})
                ElseIf s = "," AndAlso parens.Count > 0 Then
                    parens.Peek()(1) += 1
                ElseIf s = ")" AndAlso parens.Count > 0 Then
                    Dim p As Integer() = parens.Pop()
                    If p(0) = 1 AndAlso p(1) = 1 Then s = ",NULL)"     ' IIf without a false part
                ElseIf parens.Count = 0 AndAlso Regex.IsMatch(s, "^(HAVING|ORDER)$", RegexOptions.IgnoreCase) Then
                    inGroupBy = False
                ElseIf parens.Count = 0 AndAlso s.Equals("BY", StringComparison.OrdinalIgnoreCase) AndAlso sPrev.Equals("GROUP", StringComparison.OrdinalIgnoreCase) Then
                    inGroupBy = True
                ElseIf inGroupBy AndAlso parens.Count = 0 AndAlso Regex.IsMatch(s, "^\d+$") Then
                    s &= "+0"                                          ' a constant, not a column number
                End If
                If sParam IsNot Nothing Then
                    Dim k As Integer = names.FindIndex(Function(n) n.Equals(sParam, StringComparison.OrdinalIgnoreCase))
                    If k < 0 Then
                        names.Add(sParam)
                        k = names.Count - 1
                    End If
                    s = "@p" & k
                End If
                sb.Append(s)
            Next
            Return sb.ToString
        End Function

        Private Shared Function Neighbour(tok As List(Of String), i As Integer, iStep As Integer) As String
            i += iStep
            Do While i >= 0 AndAlso i < tok.Count AndAlso tok(i).Trim = ""
                i += iStep
            Loop
            Return If(i >= 0 AndAlso i < tok.Count, tok(i), "")
        End Function

        ''' <summary>
        ''' Replaces the bare name sName in sJet by the expression of the select-list item with that
        ''' alias, or else by a parameter of that name.
        ''' </summary>
        Private Shared Function ResolveName(sJet As String, sName As String) As String
            Dim tok As List(Of String) = Tokens(sJet)
            Dim sWith As String = "[@" & sName & "]"
            Dim iDepth As Integer = 0, iStart As Integer = -1
            For i As Integer = 0 To tok.Count - 1
                If tok(i) = "(" Then iDepth += 1
                If tok(i) = ")" Then iDepth -= 1
                If iStart < 0 Then
                    If tok(i).Equals("SELECT", StringComparison.OrdinalIgnoreCase) Then iStart = i + 1
                ElseIf iDepth = 0 AndAlso (tok(i) = "," OrElse tok(i).Equals("FROM", StringComparison.OrdinalIgnoreCase)) Then
                    Dim m As Match = Regex.Match(String.Concat(tok.Skip(iStart).Take(i - iStart)), "^(.*)\s+AS\s+\[?([^\]]*?)\]?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                    If m.Success AndAlso m.Groups(2).Value.Equals(sName, StringComparison.OrdinalIgnoreCase) Then sWith = "(" & m.Groups(1).Value & ")"
                    If tok(i) <> "," Then Exit For
                    iStart = i + 1
                End If
            Next
            For i As Integer = 0 To tok.Count - 1
                If tok(i).Trim("["c, "]"c).Equals(sName, StringComparison.OrdinalIgnoreCase) AndAlso Neighbour(tok, i, 1) <> "." AndAlso
                    Neighbour(tok, i, -1) <> "." AndAlso Not Neighbour(tok, i, -1).Equals("AS", StringComparison.OrdinalIgnoreCase) Then tok(i) = sWith
            Next
            Return String.Concat(tok)
        End Function

        ''' <summary>
        ''' A value as SQLite is to hold it: yes/no as -1 and 0, dates as text 'YYYY-MM-DD HH:MM:SS'.
        ''' </summary>
        Private Shared Function SqlValue(value As Object) As Object
            If TypeOf value Is Boolean Then Return If(CBool(value), -1, 0)
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss")
            If value Is Nothing Then Return DBNull.Value
            Return value
        End Function

        ''' <summary>
        ''' Jet turns a text value into the type of the column it is written to or compared with, and
        ''' refuses one that will not turn. Done here for the columns an Insert, Update or Delete names
        ''' beside its parameters: Insert into T (a,b) values (@a,@b), Set a=@a, where c=@c.
        ''' </summary>
        Private Sub CheckTypes(sJet As String, names As List(Of String), values As List(Of Object))
            Dim m As Match = Regex.Match(sJet, "^\s*(?:Insert\s+into|Update|Delete\s+\*?\s*from)\s+(\w+)", RegexOptions.IgnoreCase)
            If Not m.Success Then Return
            Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using c As New SqliteCommand("PRAGMA table_info(" & m.Groups(1).Value & ")", Connection.Db), r As SqliteDataReader = c.ExecuteReader()
                While r.Read()
                    types(r.GetString(1)) = r.GetString(2).ToUpper
                End While
            End Using
            Dim pairs As New List(Of String())                           ' {column, parameter}
            Dim mi As Match = Regex.Match(sJet, "^\s*Insert\s+into\s+\w+\s*\(([^)]*)\)\s*values\s*\(([^)]*)\)", RegexOptions.IgnoreCase)
            If mi.Success Then
                Dim cols As String() = mi.Groups(1).Value.Split(","c), vals As String() = mi.Groups(2).Value.Split(","c)
                For k As Integer = 0 To Math.Min(cols.Length, vals.Length) - 1
                    pairs.Add({cols(k).Trim, vals(k).Trim})
                Next
            Else
                For Each mp As Match In Regex.Matches(sJet, "(\w+)\s*=\s*(@[\w.]+)")
                    pairs.Add({mp.Groups(1).Value, mp.Groups(2).Value})
                Next
            End If
            For Each p As String() In pairs
                Dim k As Integer = names.FindIndex(Function(n) n.Equals(p(1), StringComparison.OrdinalIgnoreCase))
                If k < 0 OrElse Not types.ContainsKey(p(0)) OrElse Not TypeOf values(k) Is String Then Continue For
                Dim sType As String = types(p(0)), sValue As String = CStr(values(k))
                Dim d As Double, b As Boolean, dt As Date, v As Object = sValue
                If sType.Contains("BOOL") OrElse sType.Contains("BIT") Then
                    v = If(Double.TryParse(sValue, d), CObj(If(d <> 0, -1, 0)), If(Boolean.TryParse(sValue, b), CObj(If(b, -1, 0)), Nothing))
                ElseIf sType.Contains("INT") Then
                    v = If(Double.TryParse(sValue, d), CObj(CLng(d)), Nothing)
                ElseIf Regex.IsMatch(sType, "DOUBLE|REAL|FLOA|NUM|DEC|CURR") Then
                    v = If(Double.TryParse(sValue, d), CObj(d), Nothing)
                ElseIf sType.Contains("DATE") OrElse sType.Contains("TIME") Then
                    v = If(Date.TryParse(sValue, dt), dt.ToString("yyyy-MM-dd HH:mm:ss"), Nothing)
                End If
                If v Is Nothing Then Throw New Exception("Data type mismatch in criteria expression.")
                values(k) = v
            Next
        End Sub
    End Class

    Public Class OleDbDataReader
        Private ReadOnly r As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            r = reader
        End Sub

        Public Function Read() As Boolean
            Return r.Read()
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(i As Integer) As Object
            Get
                Return r.GetValue(i)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return r.GetValue(r.GetOrdinal(name))
            End Get
        End Property

        Public Sub Close()
            r.Close()
        End Sub
    End Class

    ''' <summary>
    ''' Jet's Round, like VBA's, takes a half to the even neighbour (Round(12.5,0) is 12) where
    ''' SQLite's goes up. Mono.Data.Sqlite gives every connection the functions so marked.
    ''' </summary>
    <SqliteFunction(Name:="round", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetRound
        Inherits SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            If IsDBNull(args(0)) Then Return DBNull.Value
            Return Math.Round(CDbl(args(0)), CInt(args(1)))
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return SelectCommand.Run(Function(c) New SqliteDataAdapter(c).Fill(dataSet, srcTable))
        End Function
    End Class

End Namespace
