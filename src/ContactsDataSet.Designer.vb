Imports Mono.Data.Sqlite

'The typed data set that Form1 binds to: the one table Contacts.
Partial Public Class ContactsDataSet
    Inherits System.Data.DataSet

    Private ReadOnly tableContacts As ContactsDataTable

    Public Sub New()
        Me.DataSetName = "ContactsDataSet"
        Me.tableContacts = New ContactsDataTable()
        Me.Tables.Add(Me.tableContacts)
    End Sub

    Public ReadOnly Property Contacts() As ContactsDataTable
        Get
            Return Me.tableContacts
        End Get
    End Property

    Partial Public Class ContactsDataTable
        Inherits System.Data.DataTable

        'The columns beside the key ID, in the table's order.
        Friend Shared ReadOnly FieldNames() As String = {"FirstName", "LastName", "Address", "City", "State", "Zip", "Phone", "Email"}

        Public Sub New()
            MyBase.New("Contacts")
            Dim columnID As DataColumn = Me.Columns.Add("ID", GetType(Integer))
            columnID.AutoIncrement = True
            columnID.AutoIncrementSeed = -1
            columnID.AutoIncrementStep = -1
            Me.PrimaryKey = New DataColumn() {columnID}
            For Each name As String In FieldNames
                Me.Columns.Add(name, GetType(String))
            Next
        End Sub
    End Class
End Class

Namespace ContactsDataSetTableAdapters

    'Reads and writes the Contacts table of the SQLite file that My.Settings.ContactsConnectionString names.
    Partial Public Class ContactsTableAdapter
        Inherits System.ComponentModel.Component

        Private Shared ReadOnly SelectText As String = "SELECT ID, " & String.Join(", ", ContactsDataSet.ContactsDataTable.FieldNames) & " FROM Contacts"

        Private _adapter As SqliteDataAdapter

        Public Property ClearBeforeFill() As Boolean = True

        Private ReadOnly Property Adapter() As SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Private Sub InitAdapter()
            Dim connection As New SqliteConnection(My.Settings.ContactsConnectionString)
            Dim fields As String() = ContactsDataSet.ContactsDataTable.FieldNames
            connection.Open()
            Using create As New SqliteCommand("CREATE TABLE IF NOT EXISTS Contacts (ID INTEGER PRIMARY KEY AUTOINCREMENT, " & _
                                              String.Join(" TEXT, ", fields) & " TEXT)", connection)
                create.ExecuteNonQuery()
            End Using
            connection.Close()
            Me._adapter = New SqliteDataAdapter(SelectText, connection)
            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO Contacts (" & String.Join(", ", fields) & ") VALUES (@" & _
                                                          String.Join(", @", fields) & "); SELECT last_insert_rowid() AS ID", connection)
            Me._adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            Me._adapter.UpdateCommand = New SqliteCommand("UPDATE Contacts SET " & _
                                                          String.Join(", ", fields.Select(Function(f) f & " = @" & f)) & " WHERE ID = @ID", connection)
            Me._adapter.DeleteCommand = New SqliteCommand("DELETE FROM Contacts WHERE ID = @ID", connection)
            For Each field As String In fields
                Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter("@" & field, DbType.String, field))
                Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter("@" & field, DbType.String, field))
            Next
            For Each command As SqliteCommand In {Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                Dim parameterID As New SqliteParameter("@ID", DbType.Int32, "ID")
                parameterID.SourceVersion = DataRowVersion.Original
                command.Parameters.Add(parameterID)
            Next
        End Sub

        Public Function Fill(ByVal dataTable As ContactsDataSet.ContactsDataTable) As Integer
            Me.Adapter.SelectCommand.CommandText = SelectText
            Me.Adapter.SelectCommand.Parameters.Clear()
            Return Me.FillTable(dataTable)
        End Function

        Public Function FillBySearch(ByVal dataTable As ContactsDataSet.ContactsDataTable, ByVal Search As String) As Integer
            Me.Adapter.SelectCommand.CommandText = SelectText & " WHERE LastName LIKE @Search"
            Me.Adapter.SelectCommand.Parameters.Clear()
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@Search", Search)
            Return Me.FillTable(dataTable)
        End Function

        Private Function FillTable(ByVal dataTable As ContactsDataSet.ContactsDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As ContactsDataSet.ContactsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Function Update(ByVal dataRow As DataRow) As Integer
            Return Me.Adapter.Update(New DataRow() {dataRow})
        End Function
    End Class

End Namespace
