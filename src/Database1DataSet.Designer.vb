'The typed DataSet of the local database Database1, with its table adapters.
'SQLite (Mono.Data.Sqlite) stands in for the original local database: Database1.db beside the program.

Partial Public Class Database1DataSet
    Inherits Global.System.Data.DataSet

    Private tabledTimes As dTimesDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "Database1DataSet"
        Me.tabledTimes = New dTimesDataTable()
        MyBase.Tables.Add(Me.tabledTimes)
    End Sub

    Public ReadOnly Property dTimes() As dTimesDataTable
        Get
            Return Me.tabledTimes
        End Get
    End Property

    Partial Public Class dTimesDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("dTimes")
            Dim columnID As Global.System.Data.DataColumn = Me.Columns.Add("ID", GetType(Long))
            columnID.AutoIncrement = True
            columnID.AutoIncrementSeed = -1
            columnID.AutoIncrementStep = -1
            Me.Columns.Add("DateEnding", GetType(Date))
            For Each hoursColumn As String In New String() {"Day1", "Day2", "Day3", "Day4", "Day5", "Day6", "Day7", "TotalWeek"}
                Me.Columns.Add(hoursColumn, GetType(Decimal))
            Next
            Me.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
        End Sub
    End Class
End Class

Namespace Database1DataSetTableAdapters

    Partial Public Class dTimesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.Mono.Data.Sqlite.SqliteDataAdapter

        Private _connection As Global.Mono.Data.Sqlite.SqliteConnection

        Public Property ClearBeforeFill() As Boolean

        Friend ReadOnly Property Connection() As Global.Mono.Data.Sqlite.SqliteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=|DataDirectory|Database1.db")
                End If
                Return Me._connection
            End Get
        End Property

        Private ReadOnly Property Adapter() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        Private Sub InitAdapter()
            Dim columns() As String = New String() {"DateEnding", "Day1", "Day2", "Day3", "Day4", "Day5", "Day6", "Day7", "TotalWeek"}
            Me._adapter = New Global.Mono.Data.Sqlite.SqliteDataAdapter("SELECT ID, DateEnding, Day1, Day2, Day3, Day4, Day5, Day6, Day7, TotalWeek FROM dTimes", Me.Connection)
            'Rows are accepted by TableAdapterManager.UpdateAll once its transaction commits.
            Me._adapter.AcceptChangesDuringUpdate = False
            Me._adapter.InsertCommand = New Global.Mono.Data.Sqlite.SqliteCommand("INSERT INTO dTimes (DateEnding, Day1, Day2, Day3, Day4, Day5, Day6, Day7, TotalWeek) VALUES (@DateEnding, @Day1, @Day2, @Day3, @Day4, @Day5, @Day6, @Day7, @TotalWeek); SELECT last_insert_rowid() AS ID", Me.Connection) With {.UpdatedRowSource = Global.System.Data.UpdateRowSource.FirstReturnedRecord}
            Me._adapter.UpdateCommand = New Global.Mono.Data.Sqlite.SqliteCommand("UPDATE dTimes SET DateEnding = @DateEnding, Day1 = @Day1, Day2 = @Day2, Day3 = @Day3, Day4 = @Day4, Day5 = @Day5, Day6 = @Day6, Day7 = @Day7, TotalWeek = @TotalWeek WHERE ID = @Original_ID", Me.Connection)
            Me._adapter.DeleteCommand = New Global.Mono.Data.Sqlite.SqliteCommand("DELETE FROM dTimes WHERE ID = @Original_ID", Me.Connection)
            For Each column As String In columns
                Me._adapter.InsertCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("@" & column) With {.SourceColumn = column})
                Me._adapter.UpdateCommand.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("@" & column) With {.SourceColumn = column})
            Next
            For Each command As Global.Mono.Data.Sqlite.SqliteCommand In New Global.Mono.Data.Sqlite.SqliteCommand() {Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter("@Original_ID") With {.SourceColumn = "ID", .SourceVersion = Global.System.Data.DataRowVersion.Original})
            Next
        End Sub

        Public Overridable Function Fill(ByVal dataTable As Database1DataSet.dTimesDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property dTimesTableAdapter() As dTimesTableAdapter

        Public Property BackupDataSetBeforeUpdate() As Boolean

        'Saves the dataset's changes in one transaction, in the order that UpdateOrder names.
        Public Overridable Function UpdateAll(ByVal dataSet As Database1DataSet) As Integer
            'The rows are taken before any is saved: an inserted row that gets its new ID reads as modified.
            Dim addedRows() As Global.System.Data.DataRow = dataSet.dTimes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
            Dim updatedRows() As Global.System.Data.DataRow = dataSet.dTimes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
            Dim deletedRows() As Global.System.Data.DataRow = dataSet.dTimes.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
            Dim updates()() As Global.System.Data.DataRow = New Global.System.Data.DataRow()() {addedRows, updatedRows, deletedRows}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                updates = New Global.System.Data.DataRow()() {updatedRows, addedRows, deletedRows}
            End If
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = dataSet.Copy()
            End If
            Dim workConnection As Global.Mono.Data.Sqlite.SqliteConnection = Me.dTimesTableAdapter.Connection
            workConnection.Open()
            Dim workTransaction As Global.Mono.Data.Sqlite.SqliteTransaction = workConnection.BeginTransaction()
            Dim result As Integer = 0
            Try
                For Each rows() As Global.System.Data.DataRow In updates
                    result = (result + Me.dTimesTableAdapter.Update(rows))
                Next
                workTransaction.Commit()
                dataSet.dTimes.AcceptChanges()
            Catch
                workTransaction.Rollback()
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear()
                    dataSet.Merge(backupDataSet)
                Else
                    For Each row As Global.System.Data.DataRow In addedRows
                        row.AcceptChanges()
                        row.SetAdded()
                    Next
                End If
                Throw
            Finally
                workConnection.Close()
            End Try
            Return result
        End Function

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
