Imports System.Data.SqlClient

Namespace EvvaRixDataSetTableAdapters

    ''' <summary>
    ''' Adapter for one EvvaRixDataSet table whose INSERT, UPDATE and DELETE commands are derived by
    ''' a SqlCommandBuilder from the table's SELECT, with the same optimistic-concurrency checks.
    ''' </summary>
    Public MustInherit Class BuilderTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Created on first use of Adapter and reused for every Fill and Update after that.
        ''' </summary>
        Private _adapter As SqlDataAdapter
        Private ReadOnly _tableName As String
        Private ReadOnly _selectSql As String

        Protected Sub New(ByVal tableName As String, ByVal selectSql As String)
            _tableName = tableName
            _selectSql = selectSql
            ' Fill therefore replaces the table's rows unless a caller turns this off.
            ClearBeforeFill = True
        End Sub

        Public Property ClearBeforeFill As Boolean

        Protected Friend ReadOnly Property Adapter() As SqlDataAdapter
            Get
                If _adapter Is Nothing Then
                    _adapter = New SqlDataAdapter(_selectSql, My.MySettings.Default.EvvaRixConnectionString)
                    ' Maps the result set's default name "Table" to the data set's table, so
                    ' filling a whole DataSet lands in the right table.
                    _adapter.TableMappings.Add("Table", _tableName)
                    ' The builder attaches itself to the adapter's RowUpdating event, so no
                    ' reference is kept; it builds the write commands from the SELECT's schema at
                    ' the first Update, which needs a primary key or unique column among the
                    ' selected columns.
                    Dim builder As New SqlCommandBuilder(_adapter)
                End If
                Return _adapter
            End Get
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            ' Returns the number of rows the adapter added or refreshed.
            Return Adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Adapter.Update(dataTable)
        End Function

        ''' <summary>
        ''' Writes only the given rows, which lets a caller send deletions before other changes;
        ''' each row sent successfully is accepted, so a later Update of the whole table does not
        ''' send it again.
        ''' </summary>
        Public Function Update(ByVal dataRows() As DataRow) As Integer
            Return Adapter.Update(dataRows)
        End Function
    End Class

    Public Class EquipLogTableAdapter
        Inherits BuilderTableAdapter
        Public Sub New()
            MyBase.New("EquipLog", "SELECT LogID, EquipID, Entry, Details, Date, LogType, ParentID FROM dbo.EquipLog")
        End Sub
    End Class

    Public Class Rec_LinksTableAdapter
        Inherits BuilderTableAdapter
        Public Sub New()
            MyBase.New("Rec_Links", "SELECT LinkID, ParentID, ChildID, Description FROM dbo.Rec_Links")
        End Sub
    End Class

    Public Class AttachmentsTableAdapter
        Inherits BuilderTableAdapter
        Public Sub New()
            MyBase.New("Attachments", "SELECT AttachID, ParentID, Module, Link, AttType, Description FROM dbo.Attachments")
        End Sub
    End Class

    Public Class AssembliesTableAdapter
        Inherits BuilderTableAdapter
        Public Sub New()
            MyBase.New("Assemblies", "SELECT * FROM dbo.Assemblies")
        End Sub
    End Class

    Public Class SpecialTableAdapter
        Inherits BuilderTableAdapter
        Public Sub New()
            MyBase.New("Special", "SELECT * FROM dbo.Special")
        End Sub
    End Class

End Namespace
