<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points the program's two connections at the SQL Server stand-in that tests/run.sh starts on
''' the port in TEST_SQL_PORT, so the tests never meet the databases of a running program.
''' </summary>
Public Class TestDatabases
    Public Sub New()
        For Each name In {"EvvaRixConnectionString", "MCWorkConnectionString"}
            JaltaVan.My.MySettings.Default(name) = CStr(JaltaVan.My.MySettings.Default(name)).Replace(",14330;", "," & Environment.GetEnvironmentVariable("TEST_SQL_PORT") & ";")
        Next
    End Sub
End Class

<CollectionDefinition("Database")>
Public Class DatabaseCollection
    Implements ICollectionFixture(Of TestDatabases)
End Class

''' <summary>Seeds and reads the test databases directly, with parameters "@name", value, ...</summary>
Module TestDb
    Public ReadOnly Property Main As String
        Get
            Return JaltaVan.AssetsData.MainConnect()
        End Get
    End Property

    Public ReadOnly Property Work As String
        Get
            Return JaltaVan.AssetsData.WOConnect()
        End Get
    End Property

    Private Function Command(ByVal cn As SqlConnection, ByVal sql As String, ByVal args() As Object) As SqlCommand
        Dim cmd As New SqlCommand(sql, cn)
        For i As Integer = 0 To args.Length - 2 Step 2
            cmd.Parameters.AddWithValue(CStr(args(i)), If(args(i + 1), DBNull.Value))
        Next
        Return cmd
    End Function

    Public Function Exec(ByVal connect As String, ByVal sql As String, ParamArray args() As Object) As Integer
        Using cn As New SqlConnection(connect)
            cn.Open()
            Return Command(cn, sql, args).ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(ByVal connect As String, ByVal sql As String, ParamArray args() As Object) As Object
        Using cn As New SqlConnection(connect)
            cn.Open()
            Return Command(cn, sql, args).ExecuteScalar()
        End Using
    End Function

    ''' <summary>Adds an asset with the given description and returns its EquipID.</summary>
    Public Function AddAsset(ByVal description As String, Optional ByVal reference As String = Nothing) As Guid
        Dim id As Guid = Guid.NewGuid
        Exec(Main, "INSERT INTO Equipment (EquipID, Description, Reference, InService, MeterValue, UseMeter, IsSub, Selected) " &
             "VALUES (@id, @d, @r, 1, 0, 0, 0, 0)", "@id", id, "@d", description, "@r", reference)
        Return id
    End Function
End Module
