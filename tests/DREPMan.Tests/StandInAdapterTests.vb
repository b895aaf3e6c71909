Imports System.Data.SqlClient
Imports DREP_Man
Imports DREP_Man.MAN_DREPDataSetTableAdapters

' The SQL Server stand-in runs DREPMan's own TableAdapters: they insert, fill, update and delete,
' with the optimistic-concurrency checks of their given SQL (all original values, or the timestamp).
<TestFixture>
Public Class StandInAdapterTests
    ''' <summary>
    ''' The milliseconds make the exact equality after Fill also check that the sub-second part of
    ''' the date survives the insert.
    ''' </summary>
    Private Shared ReadOnly RidesDate As New Date(2024, 1, 2, 3, 4, 5, 120)

    <SetUp>
    Public Sub ClearTables()
        ' Tests insert NIIN "001234567" or read a dbo_tblDataDates row back as row 0, so both
        ' tables must start empty; a leftover past_repair row would make the next Insert fail as a
        ' duplicate.
        For Each table In {"past_repair", "dbo_tblDataDates"}
            StandIn.Execute("DELETE FROM [dbo].[" & table & "]")
        Next
    End Sub

    Private Shared Function InsertDataDates(msg As String) As Integer
        ' The arguments follow the adapter's Insert parameter order, each Nothing goes in as NULL,
        ' and #3/4/2024# is a month/day/year literal; the call returns the rows affected, 1.
        Return New dbo_tblDataDatesTableAdapter().Insert(RidesDate, Nothing, #3/4/2024#, Nothing, Nothing, "202401", "Q2",
                                                         True, msg, "help", Nothing, False, True, "flag", Nothing, "www")
    End Function

    ' --- Insert, then Fill: the values come back in the typed columns

    <Test>
    Public Sub InsertedRowFills_NVarCharIntAndNull()
        Dim adapter As New past_repairTableAdapter()
        ' Arguments map by position: the third, 2, fills SecondQuarterPastRepair, the fourth,
        ' Nothing, leaves ThirdQuarterPastRepair NULL, and the seventh, 6, fills
        ' ThirdQuarterPastAddlRepair.
        Assert.AreEqual(1, adapter.Insert("001234567", 1, 2, Nothing, 4, 5, 6))
        Dim table = adapter.GetData()
        Assert.AreEqual(1, table.Count)
        Assert.AreEqual("001234567", table(0).NIIN)
        Assert.AreEqual(2, table(0).SecondQuarterPastRepair)
        Assert.IsTrue(table(0).IsThirdQuarterPastRepairNull())
        Assert.AreEqual(6, table(0).ThirdQuarterPastAddlRepair)
    End Sub

    <Test>
    Public Sub InsertedRowFills_DateTimeBitLongTextAndTimestamp()
        ' 5000 characters is more than the 4000 that a sized nvarchar column holds, so the exact
        ' match below shows that Msg keeps long text whole.
        Dim longText = New String("x"c, 5000)
        Assert.AreEqual(1, InsertDataDates(longText))
        Dim row = New dbo_tblDataDatesTableAdapter().GetData()(0)
        Assert.AreEqual(RidesDate, row.RIDES_Date)
        Assert.AreEqual(#3/4/2024#, row.OO_Date)
        Assert.IsTrue(row.IsOC_DateNull())
        Assert.AreEqual(longText, row.Msg)
        Assert.IsTrue(row.GetOff)
        Assert.IsFalse(row.NewGetOff)
        Assert.IsTrue(row.IsPasswordNull())
        ' Insert is given no timestamp; the database sets it, and 8 bytes is the size of a SQL
        ' Server rowversion.
        Assert.AreEqual(8, row.SSMA_TimeStamp.Length)
    End Sub

    ' --- Update(table): saves a changed row; stale original values raise DBConcurrencyException

    <Test>
    Public Sub UpdateSavesAChangedRow()
        Dim adapter As New past_repairTableAdapter()
        adapter.Insert("001234567", 1, 2, 3, 4, 5, 6)
        Dim table = adapter.GetData()
        table(0).FirstQuarterPastRepair = 10
        table(0).SetSecondQuarterPastRepairNull()
        Assert.AreEqual(1, adapter.Update(table))
        Dim saved = adapter.GetData()(0)
        Assert.AreEqual(10, saved.FirstQuarterPastRepair)
        Assert.IsTrue(saved.IsSecondQuarterPastRepairNull())
    End Sub

    <Test>
    Public Sub UpdateSavesAChangedRowAndRefreshesItsTimestamp()
        InsertDataDates("old")
        Dim adapter As New dbo_tblDataDatesTableAdapter()
        Dim table = adapter.GetData()
        Dim before = table(0).SSMA_TimeStamp
        table(0).Msg = "new"
        Assert.AreEqual(1, adapter.Update(table))
        ' Update reads the new timestamp back into the row, and the second Update below succeeds
        ' only because of that: the old timestamp would match no row, as in the stale-timestamp
        ' test.
        Assert.AreNotEqual(before, table(0).SSMA_TimeStamp)
        table(0).HelpMsg = "newer"
        Assert.AreEqual(1, adapter.Update(table))
        Dim saved = adapter.GetData()(0)
        Assert.AreEqual("new", saved.Msg)
        Assert.AreEqual("newer", saved.HelpMsg)
    End Sub

    <Test>
    Public Sub UpdateWithStaleValuesRaisesDBConcurrencyException()
        Dim adapter As New past_repairTableAdapter()
        adapter.Insert("001234567", 1, 2, 3, 4, 5, 6)
        Dim mine = adapter.GetData()
        Dim theirs = adapter.GetData()
        theirs(0).ThirdQuarterPastRepair = 30
        ' theirs is saved first, so the database now holds 30 where mine's original value is still
        ' 3.
        adapter.Update(theirs)
        mine(0).FirstQuarterPastRepair = 10
        ' mine's UPDATE matches no row with its stale original values, so the adapter throws, and
        ' the check after it shows that nothing was written.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(mine))
        Assert.AreEqual(1, adapter.GetData()(0).FirstQuarterPastRepair)
    End Sub

    <Test>
    Public Sub UpdateWithStaleTimestampRaisesDBConcurrencyException()
        InsertDataDates("old")
        Dim adapter As New dbo_tblDataDatesTableAdapter()
        Dim mine = adapter.GetData()
        ' Only HelpMsg changes, a column that mine never touches, yet the row gets a new
        ' timestamp, and that alone makes mine's Update fail.
        StandIn.Execute("UPDATE [dbo].[dbo_tblDataDates] SET [HelpMsg] = @p0", "changed meanwhile")
        mine(0).Msg = "mine"
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(mine))
        Assert.AreEqual("old", adapter.GetData()(0).Msg)
    End Sub

    ' --- Delete

    <Test>
    Public Sub DeleteRemovesARow()
        Dim adapter As New past_repairTableAdapter()
        adapter.Insert("001234567", 1, 2, Nothing, 4, 5, 6)
        adapter.Insert("007654321", 1, 2, 3, 4, 5, 6)
        ' Delete takes the original values: the Nothing must match the first row's NULL for it to
        ' return 1, and the row with the other NIIN stays.
        Assert.AreEqual(1, adapter.Delete("001234567", 1, 2, Nothing, 4, 5, 6))
        Dim left = adapter.GetData()
        Assert.AreEqual(1, left.Count)
        Assert.AreEqual("007654321", left(0).NIIN)
    End Sub

    <Test>
    Public Sub DeletedRowIsRemovedByUpdate_AndNotWithAStaleTimestamp()
        InsertDataDates("old")
        Dim adapter As New dbo_tblDataDatesTableAdapter()
        Dim stale = adapter.GetData()(0).SSMA_TimeStamp
        StandIn.Execute("UPDATE [dbo].[dbo_tblDataDates] SET [Msg] = @p0", "changed")
        ' A direct Delete with a stale timestamp deletes nothing and returns 0 instead of
        ' throwing, unlike Update(table).
        Assert.AreEqual(0, adapter.Delete(RidesDate, stale))
        Dim table = adapter.GetData()
        table(0).Delete()
        ' The refill carries the current timestamp, so the row marked Deleted goes out as a DELETE
        ' that matches and counts 1.
        Assert.AreEqual(1, adapter.Update(table))
        Assert.AreEqual(0, adapter.GetData().Count)
    End Sub

    ' --- Failures come back as SqlException

    <Test>
    Public Sub CommandOnMissingTableRaisesSqlException()
        Assert.Throws(Of SqlException)(Sub() StandIn.Execute("SELECT * FROM [dbo].[no_such_table]"))
        ' A SELECT run through ExecuteNonQuery and a parameterised DELETE both fail this way when
        ' the table does not exist.
        Assert.Throws(Of SqlException)(Sub() StandIn.Execute("DELETE FROM dbo.no_such_table WHERE NIIN = @p0", "001234567"))
    End Sub

    <Test>
    Public Sub InsertOfADuplicateKeyRaisesSqlException()
        Dim adapter As New past_repairTableAdapter()
        adapter.Insert("001234567", 1, 2, 3, 4, 5, 6)
        Assert.Throws(Of SqlException)(Sub() adapter.Insert("001234567", 1, 2, 3, 4, 5, 6))
    End Sub
End Class
