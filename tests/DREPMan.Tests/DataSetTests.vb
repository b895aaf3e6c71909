Imports System.IO
Imports DREP_Man

' The typed DataSet on its own, no database.
<TestFixture>
Public Class DataSetTests

    <Test>
    Public Sub AddedRowsAreFoundByTheirKeys()
        Dim ds As New MAN_DREPDataSet()
        ds.past_repair.Addpast_repairRow("001234567", 1, 2, 3, 4, 5, 6)
        ds.dbo_RepairData.Adddbo_RepairDataRow(#1/2/2024#, "001234567", 7, 8, "Q1")
        ' Both rows share the NIIN but differ in Quarter, so both fit the two-column key that
        ' FindByNIINQuarter searches.
        ds.dbo_RepairData.Adddbo_RepairDataRow(#1/2/2024#, "001234567", 9, 10, "Q2")

        ' FindByNIIN looks the row up by its key column; the third number given when adding it, 3,
        ' is the value checked.
        Assert.AreEqual(3, ds.past_repair.FindByNIIN("001234567").ThirdQuarterPastRepair)
        Assert.AreEqual(10, ds.dbo_RepairData.FindByNIINQuarter("001234567", "Q2").AdditionalRepairQty)
        ' An unknown key gives Nothing rather than an exception.
        Assert.IsNull(ds.past_repair.FindByNIIN("999999999"))
        ' A second row with the same NIIN breaks the table's unique key, so adding it throws.
        Assert.Throws(Of ConstraintException)(Sub() ds.past_repair.Addpast_repairRow("001234567", 0, 0, 0, 0, 0, 0))
    End Sub

    <Test>
    Public Sub NullColumnReadsAsNullAndItsPropertyThrows()
        Dim ds As New MAN_DREPDataSet()
        Dim row As MAN_DREPDataSet.past_repairRow = ds.past_repair.Newpast_repairRow()
        row.NIIN = "001234567"
        ds.past_repair.Addpast_repairRow(row)

        Assert.IsTrue(row.IsFirstQuarterPastRepairNull())
        ' Reading a typed property whose column holds DBNull throws instead of giving a default
        ' value.
        Assert.Throws(Of StrongTypingException)(Sub() row.FirstQuarterPastRepair.ToString())
        row.FirstQuarterPastRepair = 4
        Assert.IsFalse(row.IsFirstQuarterPastRepairNull())
        row.SetFirstQuarterPastRepairNull()
        Assert.IsTrue(row.IsFirstQuarterPastRepairNull())
    End Sub

    <Test>
    Public Sub XmlWithSchemaReadsBackIntoANewDataSet()
        Dim ds As New MAN_DREPDataSet()
        ds.past_repair.Addpast_repairRow("001234567", 1, 2, 3, 4, 5, 6)
        ds.MTP_master.AddMTP_masterRow("000000001", "1560", "PANEL", "AB", "OC", "SHOP", 1.5, 2, 3, 4, 5, 6, 7, 8, 9, "C1", 10, "1560000000001", 11, 12, "SOS", 13, "Y", "Y", "Y", "Y", 2.5, 14, "H", 15, 16, "NAME", "ORG", "PHONE", 17, 18, 19, 20, Nothing)
        Dim xml As New StringWriter()
        ' WriteSchema puts the table definitions into the XML, so the copy reads back typed values
        ' and keys.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)

        Dim copy As New MAN_DREPDataSet()
        copy.ReadXml(New StringReader(xml.ToString()))

        Assert.AreEqual(6, copy.past_repair.FindByNIIN("001234567").ThirdQuarterPastAddlRepair)
        Assert.AreEqual(1, copy.MTP_master.Count)
        Assert.AreEqual("PANEL", copy.MTP_master(0).Noun)
        Assert.AreEqual(1.5, copy.MTP_master(0).QDR)
        ' The Nothing passed as the last value leaves SSMA_TimeStamp null, and the null survives
        ' the round trip.
        Assert.IsTrue(copy.MTP_master(0).IsSSMA_TimeStampNull())
    End Sub
End Class
