' Stand-in for SQL Server: a small TDS (MS-TDS 7.4) server for Mono's managed System.Data.SqlClient.
' It answers PRELOGIN (no encryption), LOGIN7, SQL batches, sp_executesql RPCs and attentions, and
' keeps each database in a SQLite file (see Store.vb).
' Usage: dotnet SqlServer.dll <port> <dataFolder> <schemaFolder>
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program
  Public DataFolder As String
  Public SchemaFolder As String

  Sub Main(args As String())
    CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
    CultureInfo.CurrentCulture = CultureInfo.InvariantCulture
    DataFolder = args(1)
    SchemaFolder = args(2)
    Directory.CreateDirectory(DataFolder)
    Dim listener As New TcpListener(IPAddress.Loopback, CInt(args(0)))
    listener.Start()
    Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & args(0))
    Do
      Dim client As New Session(listener.AcceptTcpClient())
      Dim t As New Thread(AddressOf client.Run)
      t.IsBackground = True
      t.Start()
    Loop
  End Sub
End Module

' One client connection. Each request message gets one response message.
Class Session
  Private ReadOnly Client As TcpClient
  Private ReadOnly Net As NetworkStream
  Private PacketSize As Integer = 4096
  Private Db As Store
  Private FmtOnly As Boolean   ' SET FMTONLY ON: metadata only, no rows, no changes
  Private Browse As Boolean    ' SET NO_BROWSETABLE ON: add TABNAME and COLINFO (base tables, keys)

  Sub New(c As TcpClient)
    Client = c
    Client.NoDelay = True
    Net = c.GetStream()
  End Sub

  Sub Run()
    Try
      Do
        Dim type As Integer
        Dim msg As Byte() = ReadMessage(type)
        If msg Is Nothing Then Exit Do
        Dim w As New TdsWriter
        Try
          Select Case type
            Case &H12 : Prelogin(w)
            Case &H10 : Login(msg, w)
            Case &H1
              Dim skip As Integer = BitConverter.ToInt32(msg, 0)   ' ALL_HEADERS
              Execute(w, Encoding.Unicode.GetString(msg, skip, msg.Length - skip), New Dictionary(Of String, Object), False)
            Case &H3 : Rpc(msg, w)
            Case &H6 : w.Done(&HFD, &H20, 0, 0)                     ' attention acknowledged
            Case Else : Throw New NotSupportedException("TDS request type " & type & " is not supported.")
          End Select
        Catch ex As Exception
          w = New TdsWriter
          w.Fail(ex.Message)
          w.Done(&HFD, 2, 0, 0)
        End Try
        Send(w.ToArray())
      Loop
    Catch ex As Exception
      If Not TypeOf ex Is IOException Then Console.Error.WriteLine(ex)
    Finally
      If Db IsNot Nothing Then Db.Close()
      Client.Close()
    End Try
  End Sub

  ' Reads packets up to the one marked end-of-message; Nothing when the client has gone.
  Private Function ReadMessage(ByRef type As Integer) As Byte()
    Dim body As New MemoryStream
    Dim head(7) As Byte
    Do
      If Net.ReadAtLeast(head, 8, False) < 8 Then Return Nothing
      type = head(0)
      Dim part(head(2) * 256 + head(3) - 9) As Byte
      Net.ReadExactly(part)
      body.Write(part)
      If (head(1) And 1) = 1 Then Return body.ToArray()
    Loop
  End Function

  ' Sends a response as tabular-result packets no bigger than the agreed packet size.
  Private Sub Send(data As Byte())
    Dim output As New MemoryStream
    Dim pos As Integer = 0
    Dim id As Integer = 1
    Do
      Dim n As Integer = Math.Min(PacketSize - 8, data.Length - pos)
      Dim last As Integer = If(pos + n = data.Length, 1, 0)
      output.Write(New Byte() {4, last, (n + 8) >> 8, (n + 8) And 255, 0, 0, id And 255, 0})
      output.Write(data, pos, n)
      pos += n
      id += 1
    Loop Until pos = data.Length
    output.WriteTo(Net)
  End Sub

  Private Sub Prelogin(w As TdsWriter)
    ' Options VERSION, ENCRYPTION, INSTOPT, MARS, then their data: version 14.0.1000,
    ' encryption not supported, no instance, no MARS.
    w.Bytes(0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
            14, 0, 3, &HE8, 0, 0, 2, 0, 0)
  End Sub

  ' Any login is accepted. The database is the login's Initial Catalog.
  Private Sub Login(m As Byte(), w As TdsWriter)
    PacketSize = BitConverter.ToInt32(m, 8)
    If PacketSize < 512 Then PacketSize = 4096
    Dim name As String = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2)
    If name = "" Then name = "master"
    Db = New Store(name)
    w.EnvChange(1, name, "master")
    w.Token(&HE3, New Byte() {7, 5, 9, 4, &HD0, 0, &H34, 0})   ' collation SQL_Latin1_General_CP1_CI_AS
    Dim ack As New TdsWriter
    ack.Bytes(1, &H74, 0, 0, 4)                                 ' T-SQL, TDS 7.4
    ack.BVarchar("Microsoft SQL Server")
    ack.Bytes(14, 0, 3, &HE8)
    w.Token(&HAD, ack.ToArray())
    w.EnvChange(4, CStr(PacketSize), "4096")
    w.Done(&HFD, 0, 0, 0)
  End Sub

  ' sp_executesql: @stmt, @params (declarations, not needed), then the typed parameter values.
  Private Sub Rpc(m As Byte(), w As TdsWriter)
    Dim r As New TdsReader(m, BitConverter.ToInt32(m, 0))
    Dim nameLength As Integer = r.U16()
    Dim proc As String = If(nameLength = &HFFFF, CStr(r.U16()), r.Text(nameLength))
    If proc <> "10" AndAlso Not proc.ToLowerInvariant().EndsWith("sp_executesql") Then
      Throw New NotSupportedException("Could not find stored procedure '" & proc & "'.")
    End If
    r.U16()
    Dim sql As String = r.Param(Nothing)
    Dim declarations As String = r.Param(Nothing)
    Dim pars As New Dictionary(Of String, Object)
    While r.Pos < m.Length
      Dim name As String = ""
      Dim value As Object = r.Param(name)
      If value Is Nothing Then         ' sent as "default": the client had no value for it
        Throw New ArgumentException("The parameterized query '(" & declarations & ")" & sql & "' expects the parameter '" & name & "', which was not supplied.")
      End If
      pars(name.ToLowerInvariant()) = value
    End While
    Execute(w, sql, pars, True)
  End Sub

  ' Runs a batch statement by statement. Each statement ends with DONE (DONEINPROC inside an RPC)
  ' carrying its row count; the first error stops the batch. As on SQL Server, SET options made
  ' inside sp_executesql end with it (Mono's SqlClient puts its SET FMTONLY probe there).
  Private Sub Execute(w As TdsWriter, sql As String, pars As Dictionary(Of String, Object), inProc As Boolean)
    Dim token As Integer = If(inProc, &HFF, &HFD)
    Dim failed As Boolean = False
    Dim outerFmtOnly As Boolean = FmtOnly
    Dim outerBrowse As Boolean = Browse
    SyncLock Store.Lock
      Try
        For Each st As Statement In Db.Translate(sql)
          Select Case st.Verb
            Case "SET"
              Dim words As String() = st.Sql.ToUpperInvariant().Split(New Char() {" "c, vbCr, vbLf, vbTab}, StringSplitOptions.RemoveEmptyEntries)
              If words.Length = 3 AndAlso words(1) = "FMTONLY" Then FmtOnly = words(2) = "ON"
              If words.Length = 3 AndAlso words(1) = "NO_BROWSETABLE" Then Browse = words(2) = "ON"
              w.Done(token, 1, 0, 0)
            Case "SELECT"
              Dim count As Integer = Query(w, st.Sql, pars)
              w.Done(token, If(FmtOnly, 1, &H11), &HC1, count)
            Case "INSERT", "UPDATE", "DELETE"
              If FmtOnly Then
                w.Done(token, 1, 0, 0)
              Else
                Dim count As Integer = Change(st.Sql, pars)
                w.Done(token, &H11, If(st.Verb = "INSERT", &HC3, If(st.Verb = "DELETE", &HC4, &HC5)), count)
              End If
            Case Else
              If Not FmtOnly Then Change(st.Sql, pars)
              w.Done(token, 1, 0, 0)
          End Select
        Next
      Catch ex As Exception
        w.Fail(ex.Message)
        w.Done(token, 3, 0, 0)
        failed = True
      End Try
    End SyncLock
    If inProc Then
      FmtOnly = outerFmtOnly
      Browse = outerBrowse
      w.Bytes(&H79, 0, 0, 0, 0)                                  ' RETURNSTATUS 0
      w.Done(&HFE, If(failed, 2, 0), 0, 0)
    Else
      w.EndBatch()
    End If
  End Sub

  ' Runs a statement that returns no rows; gives the number of rows it changed.
  Private Function Change(sql As String, pars As Dictionary(Of String, Object)) As Integer
    Using cmd As Microsoft.Data.Sqlite.SqliteCommand = Db.Command(sql, pars)
      Return cmd.ExecuteNonQuery()
    End Using
  End Function

  ' Sends one result set: COLMETADATA with the columns' declared types, TABNAME and COLINFO in
  ' browse mode, then the rows unless FMTONLY is on. Returns the number of rows.
  Private Function Query(w As TdsWriter, sql As String, pars As Dictionary(Of String, Object)) As Integer
    Dim cols As New List(Of Column)
    Dim rows As New List(Of Object())
    Using cmd As Microsoft.Data.Sqlite.SqliteCommand = Db.Command(sql, pars), r As Microsoft.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader()
      Dim schema As DataTable = r.GetSchemaTable()
      For i As Integer = 0 To r.FieldCount - 1
        Dim info As DataRow = schema.Rows(i)
        Dim c As New Column With {.Name = r.GetName(i)}
        If Not IsDBNull(info("BaseTableName")) Then c.Table = info("BaseTableName")
        If Not IsDBNull(info("BaseColumnName")) Then c.BaseName = info("BaseColumnName")
        c.Key = info("IsKey") IsNot DBNull.Value AndAlso info("IsKey")
        c.Nullable = info("AllowDBNull") Is DBNull.Value OrElse info("AllowDBNull")
        c.SetType(Db.DeclaredType(c.Table, c.BaseName))
        cols.Add(c)
      Next
      While r.Read()
        Dim values(r.FieldCount - 1) As Object
        r.GetValues(values)
        rows.Add(values)
      End While
    End Using
    For i As Integer = 0 To cols.Count - 1
      Dim index As Integer = i
      If cols(i).Type = "" Then cols(i).Infer(rows.Select(Function(v) v(index)).FirstOrDefault(Function(v) v IsNot DBNull.Value))
    Next
    ' Built apart, so that a value that does not convert leaves no half-written result behind.
    Dim result As New TdsWriter
    result.ColMetadata(cols)
    If Browse Then result.BrowseInfo(cols)
    If Not FmtOnly Then
      For Each values As Object() In rows
        result.Row(cols, values)
      Next
    End If
    w.Raw(result.ToArray())
    Return If(FmtOnly, 0, rows.Count)
  End Function
End Class

' A result column and its SQL Server type (one of the names handled in TdsWriter).
Class Column
  Public Name As String
  Public Type As String = ""
  Public Size As Integer          ' characters, for nvarchar
  Public Precision As Integer = 18
  Public Scale As Integer
  Public Table As String = ""     ' base table, "" for an expression
  Public BaseName As String = ""
  Public Key As Boolean
  Public Nullable As Boolean = True

  ' From a declared type such as "nvarchar(255)" or "decimal(18,0)".
  Sub SetType(declared As String)
    Dim m = RegularExpressions.Regex.Match(declared.ToLowerInvariant(), "^\s*(\w+)\s*(?:\(\s*(\w+)\s*(?:,\s*(\d+)\s*)?\))?")
    Dim arg As String = m.Groups(2).Value
    Type = m.Groups(1).Value
    Select Case Type
      Case "nvarchar", "varchar", "nchar", "char"
        Type = "nvarchar"
        Size = If(arg = "", 4000, If(arg = "max", 4001, CInt(arg)))
        If Size > 4000 Then Type = "ntext"
      Case "text", "ntext" : Type = "ntext"
      Case "varbinary", "binary", "image" : Type = "image"
      Case "decimal", "numeric"
        Type = "decimal"
        If arg <> "" Then Precision = CInt(arg)
        If m.Groups(3).Value <> "" Then Scale = CInt(m.Groups(3).Value)
      Case "smallmoney", "money" : Type = "money"
      Case "smalldatetime", "datetime2", "datetime" : Type = "datetime"
      Case "uniqueidentifier", "bit", "tinyint", "smallint", "int", "bigint", "real", "float", "date"
      Case Else : Type = ""
    End Select
  End Sub

  ' For an expression column, from its first non-null value.
  Sub Infer(sample As Object)
    If TypeOf sample Is Long Then
      Type = "bigint"
    ElseIf TypeOf sample Is Double Then
      Type = "float"
    ElseIf TypeOf sample Is Byte() Then
      Type = "image"
    Else
      SetType("nvarchar(4000)")
    End If
  End Sub
End Class

' Reads values out of a request message (little-endian).
Class TdsReader
  Private ReadOnly Data As Byte()
  Public Pos As Integer

  Sub New(d As Byte(), start As Integer)
    Data = d
    Pos = start
  End Sub

  Function U8() As Integer
    Pos += 1
    Return Data(Pos - 1)
  End Function

  Function U16() As Integer
    Pos += 2
    Return BitConverter.ToUInt16(Data, Pos - 2)
  End Function

  Function I32() As Integer
    Pos += 4
    Return BitConverter.ToInt32(Data, Pos - 4)
  End Function

  Function Bytes(n As Integer) As Byte()
    Dim b(n - 1) As Byte
    Array.Copy(Data, Pos, b, 0, n)
    Pos += n
    Return b
  End Function

  Function Text(chars As Integer) As String
    Return Encoding.Unicode.GetString(Bytes(chars * 2))
  End Function

  ' Reads one RPC parameter: its name, status and value; Nothing when sent as "default".
  Function Param(ByRef name As String) As Object
    name = Text(U8())
    Dim isDefault As Boolean = (U8() And 2) <> 0
    Dim v As Object = Value()
    Return If(isDefault, Nothing, v)
  End Function

  ' Reads one parameter's TYPE_INFO and value and gives it in the form stored in SQLite:
  ' GUIDs as upper-case text, dates as Store.Stamp text, bits and integers as Long, decimals as
  ' Long or Double, text as String, binary as Byte(), NULL as DBNull.
  Function Value() As Object
    Dim type As Integer = U8()
    Dim b As Byte()
    Select Case type
      Case &H24, &H26, &H68, &H6D, &H6E, &H6F      ' guid, intN, bitN, floatN, moneyN, datetimeN
        U8()
        b = Bytes(U8())
      Case &H30, &H32 : b = Bytes(1)               ' tinyint, bit
      Case &H34 : b = Bytes(2)                     ' smallint
      Case &H38, &H3B, &H3A, &H7A : b = Bytes(4)   ' int, real, smalldatetime, smallmoney
      Case &H7F, &H3E, &H3D, &H3C : b = Bytes(8)   ' bigint, float, datetime, money
      Case &H28 : b = Bytes(U8())                  ' date
      Case &H6A, &H6C                              ' decimal, numeric
        U8()
        U8()
        Dim scale As Integer = U8()
        b = Bytes(U8())
        If b.Length = 0 Then Return DBNull.Value
        Dim magnitude(15) As Byte
        Array.Copy(b, 1, magnitude, 0, b.Length - 1)
        Dim d As New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4),
                             BitConverter.ToInt32(magnitude, 8), b(0) = 0, CByte(scale))
        Return Number(d)
      Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD      ' nvarchar, nchar, varchar, char, varbinary, binary
        Dim max As Integer = U16()
        If type <> &HA5 AndAlso type <> &HAD Then Pos += 5   ' collation
        If max = &HFFFF Then
          b = Plp()
        Else
          Dim n As Integer = U16()
          b = If(n = &HFFFF, Nothing, Bytes(n))
        End If
        If b Is Nothing Then Return DBNull.Value
        If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(b)
        If type = &HA7 OrElse type = &HAF Then Return Encoding.Latin1.GetString(b)
        Return b
      Case &H63, &H23, &H22                        ' ntext, text, image
        I32()
        If type <> &H22 Then Pos += 5
        Dim n As Integer = I32()
        If n = -1 Then Return DBNull.Value
        b = Bytes(n)
        If type = &H63 Then Return Encoding.Unicode.GetString(b)
        If type = &H23 Then Return Encoding.Latin1.GetString(b)
        Return b
      Case Else
        Throw New NotSupportedException("Parameter type " & type & " is not supported.")
    End Select
    If b.Length = 0 Then Return DBNull.Value
    Select Case type
      Case &H24 : Return New Guid(b).ToString("D").ToUpperInvariant()
      Case &H68, &H32 : Return If(b(0) = 0, 0L, 1L)
      Case &H6D, &H3B, &H3E : Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
      Case &H6E, &H7A, &H3C
        If b.Length = 4 Then Return Number(BitConverter.ToInt32(b, 0) / 10000D)
        Return Number(((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D)
      Case &H6F, &H3A, &H3D
        If b.Length = 4 Then Return Store.Stamp(New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
        Dim ticks As Long = CLng(BitConverter.ToUInt32(b, 4) / 0.3 * TimeSpan.TicksPerMillisecond)
        Return Store.Stamp(New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddTicks(ticks))
      Case &H28 : Return Store.Stamp(DateTime.MinValue.AddDays(b(0) + 256 * b(1) + 65536 * b(2)))
      Case Else                                    ' integers
        Dim whole(7) As Byte
        Array.Copy(b, whole, b.Length)
        If b.Length = 2 Then Return CLng(BitConverter.ToInt16(b, 0))
        If b.Length = 4 Then Return CLng(BitConverter.ToInt32(b, 0))
        Return BitConverter.ToInt64(whole, 0)
    End Select
  End Function

  ' A partially length-prefixed value: total length, then chunks up to a zero-length one.
  Private Function Plp() As Byte()
    Dim total As Long = BitConverter.ToInt64(Data, Pos)
    Pos += 8
    If total = -1 Then Return Nothing
    Dim result As New MemoryStream
    Do
      Dim n As Integer = I32()
      If n = 0 Then Return result.ToArray()
      result.Write(Data, Pos, n)
      Pos += n
    Loop
  End Function

  Private Shared Function Number(d As Decimal) As Object
    If d = Decimal.Truncate(d) AndAlso Math.Abs(d) < 900000000000000000D Then Return CLng(d)
    Return CDbl(d)
  End Function
End Class

' Builds a response: tokens written little-endian into memory.
Class TdsWriter
  Private Shared ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}
  Private ReadOnly Buffer As New MemoryStream
  Private LastDone As Integer = -1

  Function ToArray() As Byte()
    Return Buffer.ToArray()
  End Function

  Sub Bytes(ParamArray b As Integer())
    For Each x As Integer In b
      Buffer.WriteByte(CByte(x))
    Next
  End Sub

  Sub Raw(b As Byte())
    Buffer.Write(b)
  End Sub

  Sub U16(x As Integer)
    Raw(BitConverter.GetBytes(CUShort(x)))
  End Sub

  Sub I32(x As Integer)
    Raw(BitConverter.GetBytes(x))
  End Sub

  Sub BVarchar(s As String)
    Buffer.WriteByte(CByte(s.Length))
    Raw(Encoding.Unicode.GetBytes(s))
  End Sub

  Sub UsVarchar(s As String)
    U16(s.Length)
    Raw(Encoding.Unicode.GetBytes(s))
  End Sub

  ' A token with a two-byte length before its body.
  Sub Token(type As Integer, body As Byte())
    Buffer.WriteByte(CByte(type))
    U16(body.Length)
    Raw(body)
  End Sub

  Sub EnvChange(type As Integer, newValue As String, oldValue As String)
    Dim body As New TdsWriter
    body.Bytes(type)
    body.BVarchar(newValue)
    body.BVarchar(oldValue)
    Token(&HE3, body.ToArray())
  End Sub

  ' DONE, DONEPROC or DONEINPROC. Status bits: 1 more, 2 error, &H10 count valid, &H20 attention.
  Sub Done(type As Integer, status As Integer, cmd As Integer, count As Long)
    LastDone = CInt(Buffer.Length)
    Bytes(type)
    U16(status)
    U16(cmd)
    Raw(BitConverter.GetBytes(count))
  End Sub

  ' Marks the last DONE of a batch as final.
  Sub EndBatch()
    If LastDone < 0 Then
      Done(&HFD, 0, 0, 0)
    Else
      Buffer.GetBuffer()(LastDone + 1) = Buffer.GetBuffer()(LastDone + 1) And &HFE
    End If
  End Sub

  ' An ERROR token of severity 16, which the client raises as a SqlException.
  Sub Fail(message As String)
    Dim body As New TdsWriter
    body.I32(50000)
    body.Bytes(1, 16)
    body.UsVarchar(message)
    body.BVarchar("")
    body.BVarchar("")
    body.I32(1)
    Token(&HAA, body.ToArray())
  End Sub

  Sub ColMetadata(cols As List(Of Column))
    Bytes(&H81)
    U16(cols.Count)
    For Each c As Column In cols
      I32(0)
      U16(If(c.Nullable, 1, 0) Or If(c.Table = "", 0, 8))   ' nullable, updatable
      Select Case c.Type
        Case "uniqueidentifier" : Bytes(&H24, 16)
        Case "bit" : Bytes(&H68, 1)
        Case "tinyint" : Bytes(&H26, 1)
        Case "smallint" : Bytes(&H26, 2)
        Case "int" : Bytes(&H26, 4)
        Case "bigint" : Bytes(&H26, 8)
        Case "real" : Bytes(&H6D, 4)
        Case "float" : Bytes(&H6D, 8)
        Case "money" : Bytes(&H6E, 8)
        Case "datetime" : Bytes(&H6F, 8)
        Case "date" : Bytes(&H28)
        Case "decimal" : Bytes(&H6A, 17, c.Precision, c.Scale)
        Case "nvarchar"
          Bytes(&HE7)
          U16(c.Size * 2)
          Raw(Collation)
        Case "ntext"
          Bytes(&H63)
          I32(&H7FFFFFFE)
          Raw(Collation)
          Bytes(1)
          UsVarchar(c.Table)
        Case "image"
          Bytes(&H22)
          I32(&H7FFFFFFF)
          Bytes(1)
          UsVarchar(c.Table)
      End Select
      BVarchar(c.Name)
    Next
  End Sub

  ' TABNAME (the base tables) and COLINFO (each column's table, key flag and base name).
  Sub BrowseInfo(cols As List(Of Column))
    Dim tables As New List(Of String)
    Dim names As New TdsWriter
    For Each c As Column In cols
      If c.Table <> "" AndAlso Not tables.Contains(c.Table) Then
        tables.Add(c.Table)
        names.Bytes(1)
        names.UsVarchar(c.Table)
      End If
    Next
    Token(&HA4, names.ToArray())
    Dim info As New TdsWriter
    For i As Integer = 0 To cols.Count - 1
      Dim c As Column = cols(i)
      Dim renamed As Boolean = c.Table <> "" AndAlso c.BaseName <> c.Name
      info.Bytes(i + 1, tables.IndexOf(c.Table) + 1,
                 If(c.Table = "", 4, 0) Or If(c.Key, 8, 0) Or If(renamed, &H20, 0))
      If renamed Then info.BVarchar(c.BaseName)
    Next
    Token(&HA5, info.ToArray())
  End Sub

  Sub Row(cols As List(Of Column), values As Object())
    Bytes(&HD1)
    For i As Integer = 0 To cols.Count - 1
      Dim v As Object = values(i)
      Dim isNull As Boolean = v Is DBNull.Value
      Select Case cols(i).Type
        Case "nvarchar"
          If isNull Then
            U16(&HFFFF)
          Else
            Dim b As Byte() = Encoding.Unicode.GetBytes(CStr(v))
            U16(b.Length)
            Raw(b)
          End If
        Case "ntext", "image"
          If isNull Then
            Bytes(0)
          Else
            Dim b As Byte() = If(TypeOf v Is Byte(), v, Encoding.Unicode.GetBytes(CStr(v)))
            Bytes(16)
            Raw(New Byte(23) {})          ' text pointer and timestamp
            I32(b.Length)
            Raw(b)
          End If
        Case Else
          If isNull Then
            Bytes(0)
          Else
            Dim b As Byte() = Fixed(cols(i), v)
            Bytes(b.Length)
            Raw(b)
          End If
      End Select
    Next
  End Sub

  ' The value bytes of a fixed-size type.
  Private Shared Function Fixed(c As Column, v As Object) As Byte()
    Select Case c.Type
      Case "uniqueidentifier" : Return If(TypeOf v Is Byte(), v, Guid.Parse(CStr(v)).ToByteArray())
      Case "bit" : Return New Byte() {If(CBool(v), 1, 0)}
      Case "tinyint" : Return New Byte() {CByte(v)}
      Case "smallint" : Return BitConverter.GetBytes(CShort(v))
      Case "int" : Return BitConverter.GetBytes(CInt(v))
      Case "bigint" : Return BitConverter.GetBytes(CLng(v))
      Case "real" : Return BitConverter.GetBytes(CSng(v))
      Case "float" : Return BitConverter.GetBytes(CDbl(v))
      Case "money"
        Dim m As Long = CLng(Decimal.Round(CDec(v) * 10000D))
        Return BitConverter.GetBytes(CInt(m >> 32)).Concat(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL))).ToArray()
      Case "datetime"
        Dim t As DateTime = DateTime.Parse(CStr(v), CultureInfo.InvariantCulture)
        Dim days As Integer = (t.Date - New DateTime(1900, 1, 1)).Days
        Dim ticks As Integer = CInt(Math.Round(t.TimeOfDay.TotalMilliseconds * 0.3))
        Return BitConverter.GetBytes(days).Concat(BitConverter.GetBytes(ticks)).ToArray()
      Case "date"
        Dim days As Integer = (DateTime.Parse(CStr(v), CultureInfo.InvariantCulture).Date - DateTime.MinValue).Days
        Return BitConverter.GetBytes(days).Take(3).ToArray()
      Case Else                                    ' decimal: sign byte, then the scaled magnitude
        Dim d As Decimal = Decimal.Round(CDec(v), c.Scale)
        Dim bits As Integer() = Decimal.GetBits(Decimal.Truncate(Math.Abs(d) * CDec(10 ^ c.Scale)))
        Dim result As New List(Of Byte) From {If(d < 0, 0, 1)}
        For k As Integer = 0 To 2
          result.AddRange(BitConverter.GetBytes(bits(k)))
        Next
        result.AddRange(New Byte(3) {})
        Return result.ToArray()
    End Select
  End Function
End Class
