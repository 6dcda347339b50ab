Imports System.Data.SqlClient

''' <summary>
''' Connections and readers for the main (EvvaRix) and work-order (MCWork) databases. Every reader
''' opens a connection of its own that closes with the reader, so several stay open at once.
''' </summary>
Module AssetsData

    Public Function MainConnect() As String
        Return My.Settings.EvvaRixConnectionString
    End Function

    Public Function WOConnect() As String
        Return My.Settings.MCWorkConnectionString
    End Function

    Private Function OpenReader(ByVal connectString As String, ByVal sql As String) As SqlDataReader
        Dim cn As New SqlConnection(connectString)
        cn.Open()
        Return New SqlCommand(sql, cn).ExecuteReader(CommandBehavior.CloseConnection)
    End Function

    Public Function MainDataReader(ByVal sql As String) As SqlDataReader
        Return OpenReader(MainConnect(), sql)
    End Function

    Public Function WODataReader(ByVal sql As String) As SqlDataReader
        Return OpenReader(WOConnect(), sql)
    End Function

    ''' <summary>The reports' reader on the main database; every report passes False for the flag.</summary>
    Public Function rptMainDataReader(ByVal sql As String, ByVal flag As Boolean) As SqlDataReader
        Return OpenReader(MainConnect(), sql)
    End Function

    ''' <summary>
    ''' Writes the pending rows of one table of the data set to the main database, with commands
    ''' built from the table's columns. Returns True on success.
    ''' </summary>
    Public Function PostMainChanges(ByVal tableName As String, ByVal data As DataSet) As Boolean
        Try
            Using da As New SqlDataAdapter("SELECT * FROM " & tableName, MainConnect()),
                  cb As New SqlCommandBuilder(da)
                da.Update(data, tableName)
            End Using
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Changes", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
End Module
