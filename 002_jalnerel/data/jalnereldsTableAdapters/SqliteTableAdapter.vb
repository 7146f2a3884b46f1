Option Strict Off
Option Explicit On

Namespace jalnereldsTableAdapters
    
    '''<summary>
    '''What every table adapter of jalnerelds shares, as the generated TableAdapter has it: the
    '''connection to the database of My.Settings, the transaction TableAdapterManager sets, the data
    '''adapter with the insert, update and delete commands of one table, and the adapter's queries
    '''(CommandCollection), whose values bind in order to the ? placeholders.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class SqliteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Nothing when the rows are not to be saved; InitAdapter then leaves the data adapter
        ''' without commands.
        ''' </summary>
        Private ReadOnly _tableName As String
        
        ''' <summary>
        ''' Nothing when rows may only be inserted; with a value, it goes last in the update and
        ''' delete commands.
        ''' </summary>
        Private ReadOnly _keyColumn As String
        
        ''' <summary>
        ''' Written by the insert and update commands in this order; the ? marks bind to them by
        ''' position.
        ''' </summary>
        Private ReadOnly _columns() As String
        
        ''' <summary>
        ''' Created on first use of Adapter, so its row commands pick up whatever Connection and
        ''' Transaction hold at that moment.
        ''' </summary>
        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter
        
        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection
        
        Private _transaction As Global.Mono.Data.Sqlite.SqliteTransaction
        
        ''' <summary>
        ''' Query commands keyed by their exact SQL text, so each distinct text gets one command per
        ''' adapter instance that is reused on later calls.
        ''' </summary>
        Private ReadOnly _commandCollection As New Global.System.Collections.Generic.Dictionary(Of String, Global.Mono.Data.Sqlite.SqliteCommand)
        
        Private _clearBeforeFill As Boolean
        
        '''<summary>
        '''Rows of tableName are saved through its columns and found by keyColumn. With no keyColumn
        '''rows are only inserted; with no tableName (a joined query) they are not saved.
        '''</summary>
        Protected Sub New(ByVal tableName As String, ByVal keyColumn As String, ByVal ParamArray columns() As String)
            MyBase.New
            Me._tableName = tableName
            Me._keyColumn = keyColumn
            Me._columns = columns
            ' Fill clears the target table by default, so a second Fill replaces the rows rather
            ' than adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        Public ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Public Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    ' Made from the settings' connection string on first read and not opened here;
                    ' each command keeps the connection it was given.
                    Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection(Global.jalnerel.My.MySettings.Default.JalnerelConnectionString)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                ' Existing query commands and row commands are moved to the new connection;
                ' commands built later take it from this property.
                For Each command As Global.Mono.Data.Sqlite.SqliteCommand In Me.AllCommands
                    command.Connection = value
                Next
            End Set
        End Property
        
        Public Property Transaction() As Global.Mono.Data.Sqlite.SqliteTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                ' The transaction is pushed onto every command already built, including the cached
                ' queries; commands built afterwards take it from _transaction when created.
                For Each command As Global.Mono.Data.Sqlite.SqliteCommand In Me.AllCommands
                    command.Transaction = value
                Next
            End Set
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Collections.Generic.Dictionary(Of String, Global.Mono.Data.Sqlite.SqliteCommand)
            Get
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Function AllCommands() As Global.System.Collections.Generic.List(Of Global.Mono.Data.Sqlite.SqliteCommand)
            ' The select command is not listed separately, since it is always one of the cached
            ' query commands.
            Dim commands As New Global.System.Collections.Generic.List(Of Global.Mono.Data.Sqlite.SqliteCommand)(Me._commandCollection.Values)
            ' Before the data adapter exists there are no row commands to update.
            If (Not (Me._adapter) Is Nothing) Then
                For Each command As Global.Mono.Data.Sqlite.SqliteCommand In New Global.Mono.Data.Sqlite.SqliteCommand() {Me._adapter.InsertCommand, Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                    If (Not (command) Is Nothing) Then
                        commands.Add(command)
                    End If
                Next
            End If
            Return commands
        End Function
        
        Private Sub InitAdapter()
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter()
            If (Me._tableName Is Nothing) Then
                ' With no table name the data adapter has no insert, update or delete command, so
                ' Update cannot save through it.
                Return
            End If
            ' One ? per column, e.g. three columns give "?, ?, ?".
            Dim marks() As String = Global.System.Linq.Enumerable.ToArray(Global.System.Linq.Enumerable.Repeat("?", Me._columns.Length))
            Me._adapter.InsertCommand = Me.RowCommand("INSERT INTO " & Me._tableName & " (" & String.Join(", ", Me._columns) & ") VALUES (" & String.Join(", ", marks) & ")", Me._columns, Nothing)
            If (Me._keyColumn Is Nothing) Then
                Return
            End If
            ' For Messages this gives "UPDATE Messages SET MessageBody = ?, LinkMessageType = ?,
            ' CreateDate = ? WHERE (MessageId = ?)", the key's value filling the last ?.
            Me._adapter.UpdateCommand = Me.RowCommand("UPDATE " & Me._tableName & " SET " & String.Join(" = ?, ", Me._columns) & " = ? WHERE (" & Me._keyColumn & " = ?)", Me._columns, Me._keyColumn)
            ' The delete command takes no column values, only the original key.
            Me._adapter.DeleteCommand = Me.RowCommand("DELETE FROM " & Me._tableName & " WHERE (" & Me._keyColumn & " = ?)", New String() {}, Me._keyColumn)
        End Sub
        
        '''<summary>A command that takes its values from a row's columns, and the key's original value last.</summary>
        Private Function RowCommand(ByVal commandText As String, ByVal columns() As String, ByVal originalKey As String) As Global.Mono.Data.Sqlite.SqliteCommand
            ' Reading Me.Connection here creates the connection if it does not exist yet.
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(commandText, Me.Connection, Me._transaction)
            For Each column As String In columns
                Dim parameter As New Global.Mono.Data.Sqlite.SqliteParameter()
                ' The value is read from this column of the row being saved, at the time Update
                ' runs.
                parameter.SourceColumn = column
                command.Parameters.Add(parameter)
            Next
            If (Not (originalKey) Is Nothing) Then
                Dim parameter As New Global.Mono.Data.Sqlite.SqliteParameter()
                parameter.SourceColumn = originalKey
                ' The key is read from the row's original version; a deleted row has only that
                ' version, and a changed key still finds the stored row.
                parameter.SourceVersion = Global.System.Data.DataRowVersion.Original
                command.Parameters.Add(parameter)
            End If
            Return command
        End Function
        
        '''<summary>The query's command from CommandCollection, its ? placeholders given these values in order (Nothing is NULL).</summary>
        Private Function Command(ByVal commandText As String, ByVal values() As Object) As Global.Mono.Data.Sqlite.SqliteCommand
            Dim query As Global.Mono.Data.Sqlite.SqliteCommand = Nothing
            ' Each distinct SQL text gets one cached command, reused on later calls with the same
            ' text.
            If (Me.CommandCollection.TryGetValue(commandText, query) = false) Then
                query = New Global.Mono.Data.Sqlite.SqliteCommand(commandText, Me.Connection, Me._transaction)
                Me.CommandCollection.Add(commandText, query)
            End If
            ' The cached command keeps no values from an earlier call; each call binds its own
            ' values anew.
            query.Parameters.Clear
            For Each value As Object In values
                Dim parameter As New Global.Mono.Data.Sqlite.SqliteParameter()
                ' A Nullable argument with no value boxes to Nothing, so it too is sent as DBNull.
                If (value Is Nothing) Then
                    parameter.Value = Global.System.DBNull.Value
                Else
                    parameter.Value = value
                End If
                query.Parameters.Add(parameter)
            Next
            Return query
        End Function
        
        Protected Function FillBy(ByVal dataTable As Global.System.Data.DataTable, ByVal commandText As String, ByVal ParamArray values() As Object) As Integer
            ' The cached query becomes the data adapter's select command for this fill.
            Me.Adapter.SelectCommand = Me.Command(commandText, values)
            If (Me.ClearBeforeFill = true) Then
                ' Clearing before the fill keeps the table to this query's rows; otherwise the new
                ' rows are added to those already there.
                dataTable.Clear
            End If
            ' Fill opens and closes the connection itself when it is closed, and returns the
            ' number of rows added.
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        '''<summary>A new table on each call, holding what the query returns.</summary>
        Protected Function GetDataBy(Of T As {Global.System.Data.DataTable, New})(ByVal commandText As String, ByVal ParamArray values() As Object) As T
            ' ClearBeforeFill does not apply here, since the rows always go into a newly made
            ' table.
            Me.Adapter.SelectCommand = Me.Command(commandText, values)
            Dim dataTable As New T()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Protected Function ExecuteNonQuery(ByVal commandText As String, ByVal ParamArray values() As Object) As Integer
            Dim query As Global.Mono.Data.Sqlite.SqliteCommand = Me.Command(commandText, values)
            ' The connection's state is taken before the call so that it is left as it was found:
            ' opened here only if it was not already open, and closed again only if it had been
            ' closed.
            Dim previousConnectionState As Global.System.Data.ConnectionState = query.Connection.State
            If ((query.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                query.Connection.Open
            End If
            Try 
                ' Returns the number of rows the statement affected; the Finally block still runs
                ' if it throws.
                Return query.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    query.Connection.Close
                End If
            End Try
        End Function
        
        Protected Function ExecuteScalar(ByVal commandText As String, ByVal ParamArray values() As Object) As Global.System.Nullable(Of Integer)
            Dim query As Global.Mono.Data.Sqlite.SqliteCommand = Me.Command(commandText, values)
            Dim previousConnectionState As Global.System.Data.ConnectionState = query.Connection.State
            If ((query.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                query.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                ' The Finally closes a connection opened here even when the query fails.
                returnValue = query.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    query.Connection.Close
                End If
            End Try
            ' No row or a NULL result, such as MAX over an empty table, becomes a Nullable with no
            ' value.
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                ' The result is converted to Integer; a number beyond Integer's range throws an
                ' OverflowException.
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Each row is saved by its state through the insert, update or delete command built in
            ' InitAdapter; a changed or deleted row on an adapter with no key has no matching
            ' command, and the data adapter then throws.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace
