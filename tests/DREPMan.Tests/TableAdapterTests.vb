Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.Linq
Imports DREP_Man
Imports DREP_Man.MAN_DREPDataSetTableAdapters

' Loading and saving against the SQL Server stand-in, through the adapters that Form1 and TableAdapterManager use.
<TestFixture>
Public Class TableAdapterTests

    <SetUp>
    Public Sub ClearTables()
        ' Fill counts and the whole SwitchboardRows string are asserted exactly, so these tables
        ' must start empty; ChangedSwitchboard's keys 1/1 and 1/2 would otherwise meet rows left
        ' by earlier tests.
        For Each table In {"dbo_ApplicationData", "MTAA BO BURNDOWN DATA", "Select Airframe by NIIN", "switchboard items"}
            StandIn.Execute("DELETE FROM [dbo].[" & table & "]")
        Next
    End Sub

    ' The switchboard items rows in the database, as "SwitchboardID/ItemNumber=ItemText" in key order.
    Private Shared Function SwitchboardRows() As String
        Dim rows As New List(Of String)
        ' Reads over its own connection, not through an adapter, so it shows what reached the
        ' database; GetInt16 requires ItemNumber to be a smallint column. Example result:
        ' "1/1=Open form;1/3=Print".
        Using connection As New SqlConnection(StandIn.ConnectionString),
              command As New SqlCommand("SELECT SwitchboardID, ItemNumber, ItemText FROM [dbo].[switchboard items] ORDER BY SwitchboardID, ItemNumber", connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    rows.Add(reader.GetInt32(0) & "/" & reader.GetInt16(1) & "=" & reader.GetString(2))
                End While
            End Using
        End Using
        Return String.Join(";", rows)
    End Function

    ' Two rows in the database and the same two, unchanged, in the DataSet; then one added, one changed, one deleted.
    Private Shared Function ChangedSwitchboard() As MAN_DREPDataSet
        ' One INSERT adds both rows: @p0 (1) is reused as SwitchboardID for each, and @p1 and @p3
        ' give ItemNumbers 1 and 2.
        StandIn.Execute("INSERT INTO [dbo].[switchboard items] (SwitchboardID, ItemNumber, ItemText) VALUES (@p0, @p1, @p2), (@p0, @p3, @p4)", 1, 1, "Open", 2, "Close")
        Dim ds As New MAN_DREPDataSet()
        Dim open = ds.switchboard_items.Addswitchboard_itemsRow(1, 1, "Open", 0, Nothing)
        Dim close = ds.switchboard_items.Addswitchboard_itemsRow(1, 2, "Close", 0, Nothing)
        ' The database rows have NULL Command, so the 0 passed for it is set back to null; the
        ' originals must equal the database values, or the later UPDATE and DELETE find no row.
        open.SetCommandNull()
        close.SetCommandNull()
        ' AcceptChanges marks both rows Unchanged, so the three edits after it leave one Added,
        ' one Modified and one Deleted row.
        ds.AcceptChanges()
        ds.switchboard_items.Addswitchboard_itemsRow(1, 3, "Print", 2, "rpt")
        open.ItemText = "Open form"
        close.Delete()
        Return ds
    End Function

    Private Shared Function Manager() As TableAdapterManager
        Return New TableAdapterManager() With {.switchboard_itemsTableAdapter = New switchboard_itemsTableAdapter()}
    End Function

    <Test>
    Public Sub FormLoadFillsReadTheRowsInTheDatabase()
        ' Nothing goes in as DBNull through Execute, so ApplicationPercent reads back as null.
        StandIn.Execute("INSERT INTO [dbo].[dbo_ApplicationData] (NIIN, MDS, QPA, ApplicationPercent) VALUES (@p0, @p1, @p2, @p3)", "001234567", "F-16C", 2, Nothing)
        StandIn.Execute("INSERT INTO [dbo].[MTAA BO BURNDOWN DATA] (Shop, [Cntrl#], NIIN, [Total BO], NAME) VALUES (@p0, @p1, @p2, @p3, @p4)", "MANEA", "C1", "001234567", 7, "SMITH")
        StandIn.Execute("INSERT INTO [dbo].[Select Airframe by NIIN] (NIIN, MDS) VALUES (@p0, @p1), (@p0, @p2)", "001234567", "C-130H", "KC-135R")
        Dim ds As New MAN_DREPDataSet()

        Assert.AreEqual(1, New dbo_ApplicationDataTableAdapter().Fill(ds.dbo_ApplicationData))
        Assert.AreEqual(1, New MTAA_BO_BURNDOWN_DATATableAdapter().Fill(ds.MTAA_BO_BURNDOWN_DATA))
        Assert.AreEqual(2, New Select_Airframe_by_NIINTableAdapter().Fill(ds.Select_Airframe_by_NIIN))
        Assert.AreEqual("F-16C", ds.dbo_ApplicationData(0).MDS)
        Assert.AreEqual(2, ds.dbo_ApplicationData(0).QPA)
        Assert.IsTrue(ds.dbo_ApplicationData(0).IsApplicationPercentNull())
        ' The [Cntrl#] column is read through the typed property _Cntrl_, and MICAP, left out of
        ' the INSERT, is NULL.
        Assert.AreEqual("C1", ds.MTAA_BO_BURNDOWN_DATA(0)._Cntrl_)
        Assert.AreEqual(7, ds.MTAA_BO_BURNDOWN_DATA(0).Total_BO)
        Assert.AreEqual("SMITH", ds.MTAA_BO_BURNDOWN_DATA(0).NAME)
        Assert.IsTrue(ds.MTAA_BO_BURNDOWN_DATA(0).IsMICAPNull())
        ' No order is asserted for the two airframe rows, so their MDS values are compared as a
        ' set.
        CollectionAssert.AreEquivalent({"C-130H", "KC-135R"}, ds.Select_Airframe_by_NIIN.Select(Function(r) r.MDS))
    End Sub

    <Test>
    Public Sub SecondFillWithClearBeforeFillReplacesTheRows()
        StandIn.Execute("INSERT INTO [dbo].[Select Airframe by NIIN] (NIIN, MDS) VALUES (@p0, @p1)", "001234567", "C-130H")
        Dim adapter As New Select_Airframe_by_NIINTableAdapter() With {.ClearBeforeFill = True}
        Dim table As New MAN_DREPDataSet.Select_Airframe_by_NIINDataTable()
        adapter.Fill(table)
        StandIn.Execute("UPDATE [dbo].[Select Airframe by NIIN] SET MDS = @p0", "C-130J")

        ' With ClearBeforeFill the second Fill empties the table first, so it holds one row, now
        ' showing the updated value.
        Assert.AreEqual(1, adapter.Fill(table))
        Assert.AreEqual(1, table.Count)
        Assert.AreEqual("C-130J", table(0).MDS)
    End Sub

    <Test>
    Public Sub UpdateAllSavesAddedChangedAndDeletedRows()
        Dim ds = ChangedSwitchboard()
        ' An adapter that has already opened its connection joins the manager too.
        Dim applicationData As New dbo_ApplicationDataTableAdapter()
        applicationData.Fill(ds.dbo_ApplicationData)
        Dim adapters = Manager()
        adapters.dbo_ApplicationDataTableAdapter = applicationData

        ' 3 counts the switchboard insert, update and delete; dbo_ApplicationData was filled empty
        ' and has no changes to add.
        Assert.AreEqual(3, adapters.UpdateAll(ds))
        Assert.AreEqual("1/1=Open form;1/3=Print", SwitchboardRows())
        Assert.IsFalse(ds.HasChanges())
    End Sub

    <Test>
    Public Sub UpdateAllSavesNoneWhenOneRowFails()
        Dim ds = ChangedSwitchboard()
        ' Row 2's text changes in the database, so deleting the row whose original ItemText is
        ' "Close" matches nothing.
        StandIn.Execute("UPDATE [dbo].[switchboard items] SET ItemText = @p0 WHERE ItemNumber = @p1", "Shut", 2)

        Assert.Throws(Of DBConcurrencyException)(Sub() Manager().UpdateAll(ds))
        ' The update of row 1 and the insert of row 3 are not kept either: all of the saves are
        ' undone together, and the DataSet keeps its changes pending.
        Assert.AreEqual("1/1=Open;1/2=Shut", SwitchboardRows())
        Assert.IsTrue(ds.HasChanges())
    End Sub
End Class
