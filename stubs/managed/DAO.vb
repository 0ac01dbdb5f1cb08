' Stand-in for the DAO database engine, which is not available here. It reads a database file
' written as a System.Data DataSet in XML (with its schema), one DataTable per table, and offers
' the members the program uses: DBEngine.OpenDatabase, Database.OpenRecordset and a forward
' Recordset with Fields by index and by name, Fields.Count, MoveFirst, MoveNext and EOF.
Namespace DAO

    Public Class DBEngine
        Public Function OpenDatabase(ByVal Name As String) As Database
            If Not System.IO.File.Exists(Name) Then
                Throw New System.IO.FileNotFoundException("Could not find file '" & Name & "'.", Name)
            End If
            Dim data As New DataSet()
            data.ReadXml(Name, XmlReadMode.ReadSchema)
            Return New Database(data)
        End Function
    End Class

    Public Class Database
        Private ReadOnly data As DataSet

        Friend Sub New(ByVal source As DataSet)
            data = source
        End Sub

        Public Function OpenRecordset(ByVal Name As String) As Recordset
            If Not data.Tables.Contains(Name) Then
                Throw New ArgumentException("Could not find table '" & Name & "'.")
            End If
            Return New Recordset(data.Tables(Name))
        End Function
    End Class

    Public Class Recordset
        Private ReadOnly table As DataTable
        Private position As Integer

        Friend Sub New(ByVal source As DataTable)
            table = source
            Fields = New Fields(Me)
        End Sub

        Public ReadOnly Property Fields As Fields

        Public ReadOnly Property EOF As Boolean
            Get
                Return position >= table.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' On an empty table this gives no error and EOF is True at once, while DAO's MoveFirst on
        ''' an empty recordset raises "No current record".
        ''' </summary>
        Public Sub MoveFirst()
            position = 0
        End Sub

        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("No current record.")
            position += 1
        End Sub

        Friend ReadOnly Property Source As DataTable
            Get
                Return table
            End Get
        End Property

        Friend ReadOnly Property CurrentRow As DataRow
            Get
                If EOF Then Throw New InvalidOperationException("No current record.")
                Return table.Rows(position)
            End Get
        End Property
    End Class

    Public Class Fields
        Private ReadOnly owner As Recordset

        Friend Sub New(ByVal records As Recordset)
            owner = records
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return owner.Source.Columns.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Dim column As DataColumn
                If TypeOf Index Is String Then
                    column = owner.Source.Columns(CStr(Index))
                    If column Is Nothing Then Throw New ArgumentException("Item not found in this collection: " & CStr(Index))
                Else
                    ' A number past the last column throws the DataColumnCollection's
                    ' IndexOutOfRangeException, where DAO raises "Item not found in this
                    ' collection".
                    column = owner.Source.Columns(CInt(Index))
                End If
                Return New Field(owner, column)
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly owner As Recordset
        Private ReadOnly column As DataColumn

        Friend Sub New(ByVal records As Recordset, ByVal source As DataColumn)
            owner = records
            column = source
        End Sub

        Public ReadOnly Property Value As Object
            Get
                Return owner.CurrentRow(column)
            End Get
        End Property
    End Class

End Namespace
