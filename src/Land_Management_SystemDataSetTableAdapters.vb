Imports Mono.Data.Sqlite

Namespace Land_Management_SystemDataSetTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save one table's rows, keyed on its ID column.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' One data adapter serves every fill and save: FillWith swaps its select command per call,
        ''' while its insert, update and delete commands are built once in the constructor.
        ''' </summary>
        Private _adapter As SqliteDataAdapter

        ''' <summary>
        ''' Index 0 selects every row; index 1 selects by key through its single positional
        ''' parameter.
        ''' </summary>
        Private _commandCollection() As SqliteCommand

        Private _connection As SqliteConnection

        ''' <summary>
        ''' True by default, so each fill replaces the table's rows instead of adding to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean = True

        ''' <summary>
        ''' Builds all SQL from the given table's schema, which is used only for its TableName and
        ''' column names; every name is bracketed so names containing spaces still parse. For a
        ''' table T with columns A and B keyed on A, this yields SELECT [A], [B] FROM [T], the same
        ''' plus WHERE [A] = ?, INSERT INTO [T] ([A], [B]) VALUES (?, ?), UPDATE [T] SET [A] = ?,
        ''' [B] = ? WHERE [A] = ? and DELETE FROM [T] WHERE [A] = ?.
        ''' </summary>
        Protected Sub New(ByVal table As Global.System.Data.DataTable, ByVal keyColumn As String)
            MyBase.New()
            ' The order of table.Columns fixes the order of the ? markers, which must match the
            ' order in which the loop below adds parameters, since the markers are positional.
            Dim columns As String() = (From column As Global.System.Data.DataColumn In table.Columns Select "[" & column.ColumnName & "]").ToArray()
            Dim source As String = "[" & table.TableName & "]"
            Dim byKey As String = " WHERE [" & keyColumn & "] = ?"
            Dim selectAll As String = "SELECT " & String.Join(", ", columns) & " FROM " & source
            Me._commandCollection = New SqliteCommand() {New SqliteCommand(selectAll), New SqliteCommand(selectAll & byKey)}
            Me._commandCollection(1).Parameters.Add(New SqliteParameter())
            Me._adapter = New SqliteDataAdapter()
            ' Rows keep their changed state after Update, so if a later table's write fails and
            ' the transaction rolls back, nothing has been marked saved and the same rows can be
            ' sent again; UpdateAll accepts them only after commit.
            Me._adapter.AcceptChangesDuringUpdate = False
            Me._adapter.InsertCommand = New SqliteCommand("INSERT INTO " & source & " (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", columns.Select(Function(column) "?")) & ")")
            ' Every column is written, the key included, so an edited ID is saved too.
            Me._adapter.UpdateCommand = New SqliteCommand("UPDATE " & source & " SET " & String.Join(", ", columns.Select(Function(column) column & " = ?")) & byKey)
            Me._adapter.DeleteCommand = New SqliteCommand("DELETE FROM " & source & byKey)
            For Each column As Global.System.Data.DataColumn In table.Columns
                Me._adapter.InsertCommand.Parameters.Add(New SqliteParameter() With {.SourceColumn = column.ColumnName})
                Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter() With {.SourceColumn = column.ColumnName})
            Next
            ' The WHERE marker takes the key's original value, so a row whose ID was edited is
            ' still found: changing F2 to F9 runs SET [Fixed_ID] = 'F9' ... WHERE [Fixed_ID] =
            ' 'F2'.
            Me._adapter.UpdateCommand.Parameters.Add(New SqliteParameter() With {.SourceColumn = keyColumn, .SourceVersion = Global.System.Data.DataRowVersion.Original})
            ' A deleted row only has original values, so the key must be read from that version.
            Me._adapter.DeleteCommand.Parameters.Add(New SqliteParameter() With {.SourceColumn = keyColumn, .SourceVersion = Global.System.Data.DataRowVersion.Original})
            ' Must come last: the Connection setter walks Commands, which needs the command array
            ' and the adapter's three commands to exist already.
            Me.Connection = New SqliteConnection(Global.EndOfSemProject.My.MySettings.Default.Land_Management_SystemConnectionString)
        End Sub

        ''' <summary>
        ''' Setting it hands the connection to all five commands, which is how UpdateAll makes every
        ''' adapter write through one shared connection.
        ''' </summary>
        Friend Property Connection() As SqliteConnection
            Get
                Return Me._connection
            End Get
            Set(ByVal value As SqliteConnection)
                Me._connection = value
                For Each command As SqliteCommand In Me.Commands
                    command.Connection = value
                Next
            End Set
        End Property

        ''' <summary>
        ''' Enlists all five commands in the given transaction; Nothing detaches them again.
        ''' </summary>
        Friend WriteOnly Property Transaction() As SqliteTransaction
            Set(ByVal value As SqliteTransaction)
                For Each command As SqliteCommand In Me.Commands
                    command.Transaction = value
                Next
            End Set
        End Property

        ''' <summary>
        ''' Both selects plus insert, update and delete, gathered into a new array on each read.
        ''' </summary>
        Private ReadOnly Property Commands() As SqliteCommand()
            Get
                Return Me._commandCollection.Concat({Me._adapter.InsertCommand, Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}).ToArray()
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        'Loads every row; returns the number of rows loaded.
        Protected Function FillAll(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.FillWith(dataTable, Me._commandCollection(0))
        End Function

        'Loads the row whose ID equals the key; returns the number of rows loaded.
        Protected Function FillByKey(ByVal dataTable As Global.System.Data.DataTable, ByVal key As String) As Integer
            ' A Nothing key is sent as DBNull, and since [key] = NULL is never true in SQL, the
            ' fill then returns 0 rows and, with ClearBeforeFill on, leaves the table empty.
            Me._commandCollection(1).Parameters(0).Value = If(key Is Nothing, CObj(Global.System.DBNull.Value), key)
            Return Me.FillWith(dataTable, Me._commandCollection(1))
        End Function

        Private Function FillWith(ByVal dataTable As Global.System.Data.DataTable, ByVal command As SqliteCommand) As Integer
            Me._adapter.SelectCommand = command
            If Me.ClearBeforeFill Then
                ' Clearing first makes the table hold only this query's result, so a search by ID
                ' shows just the match.
                dataTable.Clear()
            End If
            ' Returns the number of rows Fill loaded; the adapter opens and closes the connection
            ' itself when it is closed.
            Return Me._adapter.Fill(dataTable)
        End Function

        'Writes the rows' inserts, updates and deletes; their changes are accepted by the caller.
        Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' The adapter picks the insert, update or delete command from each row's RowState and
            ' returns the rows affected; with AcceptChangesDuringUpdate off, the rows still read
            ' as changed afterwards.
            Return Me._adapter.Update(dataRows)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class For_SaleTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' The new empty table only supplies the schema the SQL is built from; Sale_ID is the
            ' key for the by-ID select, update and delete.
            MyBase.New(New Land_Management_SystemDataSet.For_SaleDataTable(), "Sale_ID")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As Land_Management_SystemDataSet.For_SaleDataTable) As Integer
            Return Me.FillAll(dataTable)
        End Function

        Public Overridable Function FillBySID(ByVal dataTable As Land_Management_SystemDataSet.For_SaleDataTable, ByVal Sale_ID As String) As Integer
            Return Me.FillByKey(dataTable, Sale_ID)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class General_LandsTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' Same pattern for General_Lands, keyed on Land_ID.
            MyBase.New(New Land_Management_SystemDataSet.General_LandsDataTable(), "Land_ID")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As Land_Management_SystemDataSet.General_LandsDataTable) As Integer
            Return Me.FillAll(dataTable)
        End Function

        Public Overridable Function FillByGID(ByVal dataTable As Land_Management_SystemDataSet.General_LandsDataTable, ByVal Land_ID As String) As Integer
            Return Me.FillByKey(dataTable, Land_ID)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class RegistrationTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' Same pattern for Registration, keyed on REG_ID.
            MyBase.New(New Land_Management_SystemDataSet.RegistrationDataTable(), "REG_ID")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As Land_Management_SystemDataSet.RegistrationDataTable) As Integer
            Return Me.FillAll(dataTable)
        End Function

        Public Overridable Function FillByRID(ByVal dataTable As Land_Management_SystemDataSet.RegistrationDataTable, ByVal REG_ID As String) As Integer
            Return Me.FillByKey(dataTable, REG_ID)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class FixedTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            ' Same pattern for Fixed, keyed on Fixed_ID.
            MyBase.New(New Land_Management_SystemDataSet.FixedDataTable(), "Fixed_ID")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As Land_Management_SystemDataSet.FixedDataTable) As Integer
            Return Me.FillAll(dataTable)
        End Function

        Public Overridable Function FillByFID(ByVal dataTable As Land_Management_SystemDataSet.FixedDataTable, ByVal Fixed_ID As String) As Integer
            Return Me.FillByKey(dataTable, Fixed_ID)
        End Function
    End Class

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Defaults to InsertUpdateDelete, value 0, until set.
        ''' </summary>
        Private _updateOrder As UpdateOrderOption

        ''' <summary>
        ''' Any adapter left as Nothing makes UpdateAll skip its table, and that table's changes
        ''' stay pending.
        ''' </summary>
        Private _for_SaleTableAdapter As For_SaleTableAdapter

        Private _general_LandsTableAdapter As General_LandsTableAdapter

        Private _registrationTableAdapter As RegistrationTableAdapter

        Private _fixedTableAdapter As FixedTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set(ByVal value As UpdateOrderOption)
                Me._updateOrder = value
            End Set
        End Property

        Public Property For_SaleTableAdapter() As For_SaleTableAdapter
            Get
                Return Me._for_SaleTableAdapter
            End Get
            Set(ByVal value As For_SaleTableAdapter)
                Me._for_SaleTableAdapter = value
            End Set
        End Property

        Public Property General_LandsTableAdapter() As General_LandsTableAdapter
            Get
                Return Me._general_LandsTableAdapter
            End Get
            Set(ByVal value As General_LandsTableAdapter)
                Me._general_LandsTableAdapter = value
            End Set
        End Property

        Public Property RegistrationTableAdapter() As RegistrationTableAdapter
            Get
                Return Me._registrationTableAdapter
            End Get
            Set(ByVal value As RegistrationTableAdapter)
                Me._registrationTableAdapter = value
            End Set
        End Property

        Public Property FixedTableAdapter() As FixedTableAdapter
            Get
                Return Me._fixedTableAdapter
            End Get
            Set(ByVal value As FixedTableAdapter)
                Me._fixedTableAdapter = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set(ByVal value As Boolean)
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        '''<summary>
        '''Writes all changes of the dataset in one transaction: General Lands before the tables that refer to it
        '''for inserts and updates, after them for deletes. The rows' changes are accepted only once it commits.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As Land_Management_SystemDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            ' With no changes, returns 0 without opening a connection.
            If (dataSet.HasChanges = False) Then
                Return 0
            End If
            ' Adapters and tables pair by index, General Lands at 0; the index order is the write
            ' order for inserts and updates.
            Dim adapters() As TableAdapterBase = {Me._general_LandsTableAdapter, Me._for_SaleTableAdapter, Me._registrationTableAdapter, Me._fixedTableAdapter}
            Dim tables() As Global.System.Data.DataTable = {dataSet.General_Lands, dataSet.For_Sale, dataSet.Registration, dataSet.Fixed}
            Dim steps As New Global.System.Collections.Generic.List(Of Global.System.Data.DataViewRowState)()
            ' Only the order of the added and modified passes depends on UpdateOrder; deletes are
            ' always the last pass.
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                steps.AddRange({Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Added})
            Else
                steps.AddRange({Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent})
            End If
            steps.Add(Global.System.Data.DataViewRowState.Deleted)
            Dim written As New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim connection As SqliteConnection = Nothing
            Dim transaction As SqliteTransaction = Nothing
            Dim result As Integer = 0
            Try
                For Each state As Global.System.Data.DataViewRowState In steps
                    ' With the default order this makes twelve table passes: Added for 0 to 3,
                    ' ModifiedCurrent for 0 to 3, then Deleted for 3 down to 0.
                    Dim order As Global.System.Collections.Generic.IEnumerable(Of Integer) = {0, 1, 2, 3}
                    If (state = Global.System.Data.DataViewRowState.Deleted) Then
                        order = order.Reverse()
                    End If
                    For Each i As Integer In order
                        ' Select with only a row state returns the rows in that state, deleted
                        ' ones included when the state is Deleted.
                        Dim rows() As Global.System.Data.DataRow = tables(i).Select(Nothing, Nothing, state)
                        ' Rows with no adapter to write them are not added to written, so they are
                        ' not accepted below and remain changed.
                        If ((adapters(i) Is Nothing) OrElse (rows.Length = 0)) Then
                            Continue For
                        End If
                        ' The connection is taken from the first adapter that has rows to write
                        ' and opened once, with one transaction begun on it.
                        If (connection Is Nothing) Then
                            connection = adapters(i).Connection
                            connection.Open()
                            transaction = connection.BeginTransaction()
                        End If
                        ' Each later adapter is switched onto that same connection and transaction
                        ' so all writes commit or roll back together; adapters keep this
                        ' connection after the call.
                        adapters(i).Connection = connection
                        adapters(i).Transaction = transaction
                        result = (result + adapters(i).Update(rows))
                        ' Rows are recorded instead of accepted here, so a later failure leaves
                        ' them all changed.
                        written.AddRange(rows)
                    Next
                Next
                If (Not (transaction) Is Nothing) Then
                    transaction.Commit()
                End If
            Catch
                If (Not (transaction) Is Nothing) Then
                    transaction.Rollback()
                End If
                Throw
            Finally
                ' Every set adapter is detached from the finished transaction, and the shared
                ' connection is closed whether or not the writes succeeded.
                For Each adapter As TableAdapterBase In adapters
                    If (Not (adapter) Is Nothing) Then
                        adapter.Transaction = Nothing
                    End If
                Next
                If (Not (connection) Is Nothing) Then
                    connection.Close()
                End If
            End Try
            ' Only after commit: added and modified rows become Unchanged, and deleted rows leave
            ' their tables.
            For Each row As Global.System.Data.DataRow In written
                row.AcceptChanges()
            Next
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
