'The View Time Totals window on a temporary copy of Database1.db that holds three weeks.
Public Class ViewTimeTotalsTests
    Implements System.IDisposable

    ''' <summary>
    ''' Each test gets a fresh instance, so every test has its own random temporary folder and its
    ''' own copy of the database.
    ''' </summary>
    Private ReadOnly folder As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), System.IO.Path.GetRandomFileName())
    Private ReadOnly form As frmViewTimeTotals

    Public Sub New()
        System.IO.Directory.CreateDirectory(Me.folder)
        System.IO.File.Copy(System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "Database1.db"), System.IO.Path.Combine(Me.folder, "Database1.db"))
        ' Connection strings that use |DataDirectory| now resolve to the copy, so the form reads
        ' and writes the copy and never the file next to the tests.
        System.AppDomain.CurrentDomain.SetData("DataDirectory", Me.folder)
        For week As Integer = 1 To 3
            ' Weeks 1 to 3 give DateEnding 5, 12 and 19 December 2026, Day5 of 7, 8 and 9, and
            ' TotalWeek of 38.5, 39.5 and 40.5. The tests expect these rows in this order.
            Me.Execute("INSERT INTO dTimes (DateEnding, Day1, Day2, Day3, Day4, Day5, Day6, Day7, TotalWeek) VALUES (@DateEnding, 8, 7.5, 8, 8, @Day5, 0, 0, @TotalWeek)", New Object() {#11/28/2026#.AddDays(7 * week), 6 + week, 37.5D + week})
        Next
        ' The rows are inserted before the form is created, so they are already stored when it
        ' opens.
        Me.form = New frmViewTimeTotals()
        Me.form.Show()
    End Sub

    Public Sub Dispose() Implements System.IDisposable.Dispose
        Me.form.Dispose()
        ' The recursive delete removes the copied database along with the folder.
        System.IO.Directory.Delete(Me.folder, True)
    End Sub

    'Runs SQL on the copy; values bind in order to @DateEnding, @Day5 and @TotalWeek. Returns the first value read, if any.
    Private Function Execute(ByVal sql As String, Optional ByVal values() As Object = Nothing) As Object
        ' Each call opens its own connection, and Using closes it, so no connection stays open
        ' while the form uses the file.
        Using connection As New SqliteConnection("Data Source=" & System.IO.Path.Combine(Me.folder, "Database1.db"))
            connection.Open()
            Dim command As New SqliteCommand(sql, connection)
            If values IsNot Nothing Then
                command.Parameters.AddWithValue("@DateEnding", values(0))
                command.Parameters.AddWithValue("@Day5", values(1))
                command.Parameters.AddWithValue("@TotalWeek", values(2))
            End If
            ' This returns the first column of the first row. Statements that return no rows give
            ' nothing back, which callers ignore.
            Return command.ExecuteScalar()
        End Using
    End Function

    Private Sub ChangeThreeRows()
        ' This leaves one row deleted, one added and one edited, so a save must send a delete, an
        ' insert and an update.
        Me.form.DTimesBindingSource.RemoveAt(2)
        ' ID is left as Nothing so the database assigns it when the row is saved.
        Me.form.Database1DataSet.dTimes.Rows.Add(Nothing, #12/26/2026#, 0D, 0D, 0D, 0D, 0D, 0D, 0D, 12.25D)
        ' The current row is still the first one, which holds ID 1, so its 38.5 becomes 40.
        CType(Me.form.DTimesBindingSource.Current, DataRowView)("TotalWeek") = 40D
    End Sub

    Private Sub ClickSave()
        ' PerformClick does nothing on a disabled item, so the button is enabled first.
        Me.form.DTimesBindingNavigatorSaveItem.Enabled = True
        Me.form.DTimesBindingNavigatorSaveItem.PerformClick()
    End Sub

    <Fact>
    Public Sub OpeningShowsTheStoredWeeksInTheirColumns()
        Assert.Equal(3, Me.form.DTimesDataGridView.Rows.Count)
        Dim cells As System.Windows.Forms.DataGridViewCellCollection = Me.form.DTimesDataGridView.Rows(1).Cells
        Assert.Equal(New Object() {#12/12/2026#, 8D, 7.5D, 8D, 8D, 8D, 0D, 0D, 39.5D}, (From cell As System.Windows.Forms.DataGridViewCell In cells Select cell.Value).ToArray())
        Assert.Equal("of 3", Me.form.BindingNavigatorCountItem.Text)
    End Sub

    <Fact>
    Public Sub NavigatorMovesTheCurrentRowAndPosition()
        Me.form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal(1, Me.form.DTimesDataGridView.CurrentRow.Index)
        Assert.Equal("2", Me.form.BindingNavigatorPositionItem.Text)
        Me.form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal(2, Me.form.DTimesBindingSource.Position)
        Assert.Equal(2, Me.form.DTimesDataGridView.CurrentRow.Index)
        Assert.Equal("3", Me.form.BindingNavigatorPositionItem.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesEditedAddedAndDeletedRows()
        Me.ChangeThreeRows()
        Me.ClickSave()
        ' After a successful save the deleted row leaves the table. That makes the added row the
        ' third one, and it now holds the ID the database gave it.
        Dim newID As Long = CLng(Me.form.Database1DataSet.dTimes.Rows(2)("ID"))
        Assert.Equal(40D, CDec(Me.Execute("SELECT TotalWeek FROM dTimes WHERE ID = 1")))
        Assert.Equal(12.25D, CDec(Me.Execute("SELECT TotalWeek FROM dTimes WHERE ID = " & newID)))
        Assert.Equal(0L, CLng(Me.Execute("SELECT COUNT(*) FROM dTimes WHERE ID = 3")))
        Assert.False(Me.form.Database1DataSet.HasChanges())
    End Sub

    <Fact>
    Public Sub FailedSaveSavesNothingAndKeepsTheChanges()
        ' The trigger aborts every delete, so the save fails partway through the three changes.
        Me.Execute("CREATE TRIGGER NoDelete BEFORE DELETE ON dTimes BEGIN SELECT RAISE(ABORT, 'no delete'); END")
        Me.ChangeThreeRows()
        Assert.ThrowsAny(Of System.Exception)(AddressOf Me.ClickSave)
        ' The count of 3 and the unchanged 38.5 show that neither the insert nor the update was
        ' kept.
        Assert.Equal(3L, CLng(Me.Execute("SELECT COUNT(*) FROM dTimes")))
        Assert.Equal(38.5D, CDec(Me.Execute("SELECT TotalWeek FROM dTimes WHERE ID = 1")))
        Me.Execute("DROP TRIGGER NoDelete")
        ' The changes are still pending, so a second save writes them all. One delete and one
        ' insert leave the count at 3.
        Me.ClickSave()
        Assert.Equal(3L, CLng(Me.Execute("SELECT COUNT(*) FROM dTimes")))
        Assert.Equal(40D, CDec(Me.Execute("SELECT TotalWeek FROM dTimes WHERE ID = 1")))
    End Sub

    <Fact>
    Public Sub RefillReplacesTheRows()
        Me.form.DTimesTableAdapter.Fill(Me.form.Database1DataSet.dTimes)
        Assert.Equal(3, Me.form.Database1DataSet.dTimes.Rows.Count)
        Me.Execute("DELETE FROM dTimes WHERE ID = 3")
        ' A second Fill gives 2 rows, not 5, because the rows are replaced rather than appended.
        Me.form.DTimesTableAdapter.Fill(Me.form.Database1DataSet.dTimes)
        Assert.Equal(2, Me.form.Database1DataSet.dTimes.Rows.Count)
    End Sub
End Class
