Option Strict Off
Option Explicit On

Namespace sr23DataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data in table ABBREV of
    '''the SQLite database sr23.db.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ABBREVTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend ReadOnly Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property

        Friend WriteOnly Property Transaction() As Global.Mono.Data.Sqlite.SqliteTransaction
            Set
                Me.Adapter.InsertCommand.Transaction = value
                Me.Adapter.UpdateCommand.Transaction = value
                Me.Adapter.DeleteCommand.Transaction = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        '''<summary>
        '''Builds the SELECT, INSERT, UPDATE and DELETE commands from the columns of ABBREVDataTable,
        '''in their order. Every value goes in as a parameter; UPDATE and DELETE are keyed on the
        '''original NDB_No.
        '''</summary>
        Private Sub InitAdapter()
            Dim names As New Global.System.Collections.Generic.List(Of String)
            For Each column As Global.System.Data.DataColumn In New sr23DataSet.ABBREVDataTable().Columns
                names.Add(column.ColumnName)
            Next
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter
            Me._adapter.SelectCommand = Me.NewCommand("SELECT " & String.Join(", ", names) & " FROM ABBREV", New String() {})
            Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO ABBREV (" & String.Join(", ", names) & ") VALUES (@" & String.Join(", @", names) & ")", names)
            Me._adapter.UpdateCommand = Me.NewCommand("UPDATE ABBREV SET " & String.Join(", ", names.ConvertAll(Function(name) name & " = @" & name)) & " WHERE NDB_No = @Original_NDB_No", names)
            Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM ABBREV WHERE NDB_No = @Original_NDB_No", New String() {})
        End Sub

        '''<summary>
        '''A command on this adapter's connection with a parameter for each named column, and
        '''@Original_NDB_No where its text has it.
        '''</summary>
        Private Function NewCommand(ByVal commandText As String, ByVal columnNames As Global.System.Collections.Generic.IEnumerable(Of String)) As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(commandText, Me.Connection)
            For Each name As String In columnNames
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("@" & name) With {.SourceColumn = name})
            Next
            If commandText.Contains("@Original_NDB_No") Then
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("@Original_NDB_No") With {.SourceColumn = "NDB_No", .SourceVersion = Global.System.Data.DataRowVersion.Original})
            End If
            Return command
        End Function

        '''<summary>
        '''sr23.db in the data directory: the AppDomain's "DataDirectory" where set, else the
        '''program's folder.
        '''</summary>
        Private Sub InitConnection()
            Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=|DataDirectory|/sr23.db")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As sr23DataSet.ABBREVDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    '''<summary>
    '''Saves the changes of a sr23DataSet through its table adapters in one transaction.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _aBBREVTableAdapter As ABBREVTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        Public Property ABBREVTableAdapter() As ABBREVTableAdapter
            Get
                Return Me._aBBREVTableAdapter
            End Get
            Set
                Me._aBBREVTableAdapter = value
            End Set
        End Property

        '''<summary>
        '''Rows are accepted only after the commit, so a failed UpdateAll leaves the DataSet's
        '''changes in place whether or not a backup is asked for.
        '''</summary>
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        '''<summary>
        '''Saves the added, changed and deleted rows of ABBREV in the order that UpdateOrder names,
        '''deletes last, in one transaction: a save that fails part way writes nothing and throws.
        '''Returns the number of rows saved.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As sr23DataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim table As sr23DataSet.ABBREVDataTable = dataSet.ABBREV
            Dim addedRows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            Dim updatedRows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            Dim deletedRows() As Global.System.Data.DataRow = table.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            Dim workConnection As Global.Mono.Data.Sqlite.SqliteConnection = Me.ABBREVTableAdapter.Connection
            Dim result As Integer = 0
            workConnection.Open
            Try
                Dim workTransaction As Global.Mono.Data.Sqlite.SqliteTransaction = workConnection.BeginTransaction
                Try
                    Me.ABBREVTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                    Me.ABBREVTableAdapter.Transaction = workTransaction
                    If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                        result = (result + Me.ABBREVTableAdapter.Update(updatedRows))
                        result = (result + Me.ABBREVTableAdapter.Update(addedRows))
                    Else
                        result = (result + Me.ABBREVTableAdapter.Update(addedRows))
                        result = (result + Me.ABBREVTableAdapter.Update(updatedRows))
                    End If
                    result = (result + Me.ABBREVTableAdapter.Update(deletedRows))
                    workTransaction.Commit
                Catch
                    workTransaction.Rollback
                    Throw
                End Try
                table.AcceptChanges
            Finally
                Me.ABBREVTableAdapter.Transaction = Nothing
                workConnection.Close
            End Try
            Return result
        End Function

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
