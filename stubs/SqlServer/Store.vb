' Stand-in for SQL Server, storage part: one database in one SQLite file, and the T-SQL that
' SqlClient sends rewritten into SQLite SQL that means the same.
' Values are kept as: uniqueidentifier upper-case text, datetime and date "yyyy-MM-dd HH:mm:ss.fff"
' text (sorts and compares in time order), bit 0/1. Text and GUID columns are COLLATE NOCASE, with
' NOCASE redefined as SQL Server's default case-insensitive collation.
Imports System.Globalization
Imports System.IO
Imports Microsoft.Data.Sqlite

Class Statement
  Public Verb As String   ' first word, upper case: SELECT, INSERT, UPDATE, DELETE, SET, ...
  Public Sql As String
End Class

Class Store
  ' All statements run one at a time, so SQLite never meets two writers.
  Public Shared ReadOnly Lock As New Object
  Private ReadOnly Conn As SqliteConnection
  ' Declared type of every column, by table then column, e.g. "decimal(18,0)".
  Private ReadOnly Types As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

  ' Opens <dataFolder>/<name>.db, creating it first from <schemaFolder>/<name>.sql.
  Sub New(name As String)
    Dim file As String = Path.Combine(DataFolder, name & ".db")
    Dim script As String = Path.Combine(SchemaFolder, name & ".sql")
    SyncLock Lock
      Dim isNew As Boolean = Not IO.File.Exists(file)
      If isNew AndAlso Not IO.File.Exists(script) Then
        Throw New InvalidOperationException("Cannot open database """ & name & """ requested by the login. The login failed.")
      End If
      Conn = New SqliteConnection("Data Source=" & file)
      Conn.Open()
      ' NOCASE as SQL Server's default collation: case-insensitive, accent-sensitive, dictionary order.
      Conn.CreateCollation("NOCASE", Function(a As String, b As String) String.Compare(a, b, CultureInfo.InvariantCulture,
                           CompareOptions.IgnoreCase Or CompareOptions.IgnoreKanaType Or CompareOptions.IgnoreWidth))
      If isNew Then Command(SchemaSql(IO.File.ReadAllText(script)), Nothing).ExecuteNonQuery()
      Dim tables As New List(Of String)
      Using r As SqliteDataReader = Command("SELECT name FROM sqlite_master WHERE type = 'table'", Nothing).ExecuteReader()
        While r.Read()
          tables.Add(r.GetString(0))
        End While
      End Using
      For Each table As String In tables
        Types(table) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using r As SqliteDataReader = Command("SELECT name, type FROM pragma_table_info(@t)", New Dictionary(Of String, Object) From {{"@t", table}}).ExecuteReader()
          While r.Read()
            Types(table)(r.GetString(0)) = r.GetString(1)
          End While
        End Using
        ' As SQL Server does, a decimal column stores a value converted to its declared scale:
        ' 18250.75 in decimal(18,0) is 18251. The triggers belong to this connection, which SQLite's
        ' pool hands to a later login with them still set.
        Dim rounded As New List(Of String)
        For Each col As KeyValuePair(Of String, String) In Types(table)
          Dim c As New Column
          c.SetType(col.Value)
          If c.Type = "decimal" Then rounded.Add(String.Format("[{0}] = round([{0}], {1})", col.Key, c.Scale))
        Next
        If rounded.Count = 0 Then Continue For
        For Each change As String In {"INSERT", "UPDATE"}
          Command(String.Format("CREATE TEMP TRIGGER IF NOT EXISTS [{0}_{1}] AFTER {1} ON [{0}] BEGIN UPDATE [{0}] SET {2} WHERE rowid = NEW.rowid; END",
                                table, change, String.Join(", ", rounded)), Nothing).ExecuteNonQuery()
        Next
      Next
    End SyncLock
  End Sub

  Sub Close()
    Conn.Dispose()
  End Sub

  Function Command(sql As String, pars As Dictionary(Of String, Object)) As SqliteCommand
    Dim cmd As New SqliteCommand(sql, Conn)
    If pars IsNot Nothing Then
      For Each p As KeyValuePair(Of String, Object) In pars
        cmd.Parameters.AddWithValue(p.Key, p.Value)
      Next
    End If
    Return cmd
  End Function

  ' The declared type of table.column, or "" when unknown.
  Function DeclaredType(table As String, column As String) As String
    Dim cols As Dictionary(Of String, String) = Nothing
    Dim type As String = Nothing
    If Types.TryGetValue(table, cols) AndAlso cols.TryGetValue(column, type) Then Return type
    Return ""
  End Function

  Shared Function Stamp(t As DateTime) As String
    Return t.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
  End Function

  ' The schema script for SQLite: no dbo. prefix, text and GUID columns case-insensitive.
  Private Shared Function SchemaSql(script As String) As String
    Dim t As List(Of String) = Tokenize(script)
    DropSchemaPrefix(t)
    For i As Integer = 0 To t.Count - 1
      If {"nvarchar", "varchar", "nchar", "char", "ntext", "text", "uniqueidentifier"}.Contains(t(i).ToLowerInvariant()) Then
        Dim last As Integer = i
        Dim n As Integer = NextWord(t, i)
        If n >= 0 AndAlso t(n) = "(" Then last = t.IndexOf(")", n)
        t(last) &= " COLLATE NOCASE"
      End If
    Next
    Return String.Concat(t)
  End Function

  ' Splits a batch into statements (at ";" and where a new statement plainly starts, as in
  ' "SELECT ... SET FMTONLY OFF") and rewrites each one for SQLite.
  Function Translate(sql As String) As List(Of Statement)
    Dim result As New List(Of Statement)
    Dim current As New List(Of String)
    Dim verb As String = ""
    Dim depth As Integer = 0
    Dim hasSet As Boolean = False
    For Each token As String In Tokenize(sql)
      Dim word As String = token.ToUpperInvariant()
      If word = "(" Then depth += 1
      If word = ")" Then depth -= 1
      Dim starts As Boolean = depth = 0 AndAlso verb <> "" AndAlso
        ({"INSERT", "UPDATE", "DELETE"}.Contains(word) OrElse
         (word = "SET" AndAlso Not (verb = "UPDATE" AndAlso Not hasSet)) OrElse
         (word = "SELECT" AndAlso verb <> "INSERT" AndAlso Not {"UNION", "ALL", "EXCEPT", "INTERSECT"}.Contains(LastWord(current))))
      If token = ";" OrElse starts Then
        If verb <> "" Then result.Add(Rewrite(verb, current))
        current = New List(Of String)
        verb = ""
        hasSet = False
        If token = ";" Then Continue For
      End If
      If verb = "" AndAlso Not IsBlank(token) Then verb = word
      If word = "SET" Then hasSet = True
      current.Add(token)
    Next
    If verb <> "" Then result.Add(Rewrite(verb, current))
    Return result
  End Function

  ' One statement: drops dbo., gives DELETE its FROM, makes parameter names lower case (T-SQL
  ' matches them without regard to case) and turns quoted literals compared with a bit, date or
  ' GUID column into that column's stored form.
  Private Function Rewrite(verb As String, t As List(Of String)) As Statement
    DropSchemaPrefix(t)
    Dim tables As List(Of String) = t.Where(Function(x) Types.ContainsKey(UnBracket(x))).Select(Function(x) UnBracket(x)).ToList()
    For i As Integer = 0 To t.Count - 1
      If t(i).StartsWith("@") Then t(i) = t(i).ToLowerInvariant()
      If t(i).StartsWith("N'") OrElse t(i).StartsWith("n'") Then t(i) = t(i).Substring(1)
      If t(i).StartsWith("'") Then t(i) = Literal(t, i, tables)
    Next
    If verb = "DELETE" Then
      Dim first As Integer = NextWord(t, -1)
      Dim n As Integer = NextWord(t, first)
      If n >= 0 AndAlso t(n).ToUpperInvariant() <> "FROM" Then t(first) &= " FROM"
    End If
    Return New Statement With {.Verb = verb, .Sql = String.Concat(t).Trim()}
  End Function

  ' The literal at t(i) in the form stored for the column it is compared with (col = 'x' or
  ' 'x' = col): 'True'/'False' for bit, date text (US month/day order) for datetime and date, any
  ' GUID spelling for uniqueidentifier.
  Private Function Literal(t As List(Of String), i As Integer, tables As List(Of String)) As String
    Dim ops As String() = {"=", "<>", "!=", "<", ">", "<=", ">="}
    Dim table As String = Nothing
    Dim column As String = Nothing
    Dim p As Integer = PrevWord(t, i)
    Dim n As Integer = NextWord(t, i)
    If p >= 0 AndAlso ops.Contains(t(p)) Then
      Dim q As Integer = PrevWord(t, p)
      If q >= 0 Then column = UnBracket(t(q))
      If q >= 2 AndAlso t(q - 1) = "." Then table = UnBracket(t(q - 2))
    ElseIf n >= 0 AndAlso ops.Contains(t(n)) Then
      Dim q As Integer = NextWord(t, n)
      If q >= 0 Then column = UnBracket(t(q))
      If q >= 0 AndAlso q + 2 < t.Count AndAlso t(q + 1) = "." Then
        table = column
        column = UnBracket(t(q + 2))
      End If
    End If
    If column Is Nothing Then Return t(i)
    Dim type As String = ""
    If table IsNot Nothing Then type = DeclaredType(table, column)
    For Each name As String In tables.Concat(Types.Keys)
      If type = "" Then type = DeclaredType(name, column)
    Next
    type = type.ToLowerInvariant()
    Dim text As String = t(i).Substring(1, t(i).Length - 2).Replace("''", "'")
    Dim g As Guid
    Dim d As DateTime
    If type = "bit" AndAlso (text.ToLowerInvariant() = "true" OrElse text.ToLowerInvariant() = "false") Then
      Return If(text.ToLowerInvariant() = "true", "1", "0")
    ElseIf type = "uniqueidentifier" AndAlso Guid.TryParse(text, g) Then
      Return "'" & g.ToString("D").ToUpperInvariant() & "'"
    ElseIf (type.StartsWith("date") OrElse type.StartsWith("smalldatetime")) AndAlso
           DateTime.TryParse(text, CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.None, d) Then
      If type = "date" Then d = d.Date
      Return "'" & Stamp(d) & "'"
    End If
    Return t(i)
  End Function

  ' Tokens: 'strings' (with N prefix), [names], words and @names, runs of blanks, -- comments,
  ' two-character comparison operators, and single characters.
  Private Shared Function Tokenize(sql As String) As List(Of String)
    Dim list As New List(Of String)
    Dim i As Integer = 0
    While i < sql.Length
      Dim c As Char = sql(i)
      Dim j As Integer = i + 1
      If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso j < sql.Length AndAlso sql(j) = "'"c) Then
        j = sql.IndexOf("'"c, i) + 1
        Do
          Dim k As Integer = sql.IndexOf("'"c, j)
          If k < 0 Then
            j = sql.Length
            Exit Do
          End If
          j = k + 1
          If j < sql.Length AndAlso sql(j) = "'"c Then j += 1 Else Exit Do   ' '' is a quote inside
        Loop
      ElseIf c = "["c Then
        j = sql.IndexOf("]"c, i) + 1
        If j = 0 Then j = sql.Length
      ElseIf c = "-"c AndAlso j < sql.Length AndAlso sql(j) = "-"c Then
        j = sql.IndexOf(vbLf, i)
        If j < 0 Then j = sql.Length
      ElseIf Char.IsWhiteSpace(c) Then
        While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j))
          j += 1
        End While
      ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
        While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c)
          j += 1
        End While
      ElseIf "<>!".Contains(c) AndAlso j < sql.Length AndAlso "=>".Contains(sql(j)) Then
        j += 1
      End If
      list.Add(sql.Substring(i, j - i))
      i = j
    End While
    Return list
  End Function

  Private Shared Function IsBlank(token As String) As Boolean
    Return token.Trim() = "" OrElse token.StartsWith("--")
  End Function

  Private Shared Function UnBracket(token As String) As String
    Return If(token.StartsWith("["), token.Trim("["c, "]"c), token)
  End Function

  Private Shared Function NextWord(t As List(Of String), i As Integer) As Integer
    For k As Integer = i + 1 To t.Count - 1
      If Not IsBlank(t(k)) Then Return k
    Next
    Return -1
  End Function

  Private Shared Function PrevWord(t As List(Of String), i As Integer) As Integer
    For k As Integer = i - 1 To 0 Step -1
      If Not IsBlank(t(k)) Then Return k
    Next
    Return -1
  End Function

  Private Shared Function LastWord(t As List(Of String)) As String
    Dim k As Integer = PrevWord(t, t.Count)
    Return If(k < 0, "", t(k).ToUpperInvariant())
  End Function

  ' Removes "dbo." and "[dbo]." before names.
  Private Shared Sub DropSchemaPrefix(t As List(Of String))
    For i As Integer = 0 To t.Count - 2
      If UnBracket(t(i)).ToLowerInvariant() = "dbo" AndAlso t(i + 1) = "." Then
        t(i) = ""
        t(i + 1) = ""
      End If
    Next
  End Sub
End Class
