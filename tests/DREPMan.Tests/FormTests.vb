Imports System.Windows.Forms

' DREPMan's main window (003's Form1) and WindowsApplication1's Form1 load MAN_DREP from the SQL Server
' stand-in on Load and browse MTP_master with their navigators.
<TestFixture>
Public Class FormTests

    ''' <summary>
    ''' Runs before every test and empties each listed table, so a test sees only the rows it
    ''' inserts itself; the navigator's "of 2" and the empty-database test depend on it.
    ''' </summary>
    <SetUp>
    Public Sub ClearTables()
        For Each table In {"MTP_master", "problems_table", "Select Airframe by NIIN", "MTAA BO BURNDOWN DATA", "dbo_MasterQueryTable", "dbo_ApplicationData"}
            ' The name goes into the SQL text inside brackets, which the names with spaces need,
            ' since a parameter cannot stand for a table name.
            StandIn.Execute("DELETE FROM [dbo].[" & table & "]")
        Next
    End Sub

    Private Shared Sub PutTwoMtpMasterRows()
        ' Each array fills @p0..@p5 in the INSERT's column order, so "1560" lands in FSC and
        ' "PANEL" in Noun; the two rows differ in every column, so any box tells them apart.
        For Each values In {({"000000001", "1560", "PANEL", "AB", "ORG1", "S1"}), ({"000000002", "1680", "VALVE", "CD", "ORG2", "S2"})}
            StandIn.Execute("INSERT INTO [dbo].[MTP_master] (NIIN, FSC, Noun, MMAC, ORG, SOS) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", values)
        Next
    End Sub

    ' The form shown, as the program shows it, with its Load done.
    Private Shared Function Shown(Of T As {Form, New})() As T
        Dim form As New T()
        ' Showing the form raises Load, and DoEvents then handles the window messages queued
        ' meanwhile, so the loaded values are in the text boxes before any assert reads them.
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Box(form As Form, name As String) As String
        ' Looks only among the form's direct child controls; a name not found there gives Nothing,
        ' and reading its Text throws.
        Return form.Controls(name).Text
    End Function

    Private Shared Function Navigator(form As Form) As BindingNavigator
        Return CType(form.Controls("BindingNavigator1"), BindingNavigator)
    End Function

    <Test>
    Public Sub DREPManShowsTheFirstRowsOnLoad()
        PutTwoMtpMasterRows()
        ' This NIIN matches neither MTP_master row, so txtNiin, txtPN and txtMDS showing it prove
        ' that those boxes read their own tables' first rows, not a row joined to MTP_master.
        StandIn.Execute("INSERT INTO [dbo].[problems_table] (niin, P_N) VALUES (@p0, @p1)", "000000009", "PN-9")
        StandIn.Execute("INSERT INTO [dbo].[Select Airframe by NIIN] (NIIN, MDS) VALUES (@p0, @p1)", "000000009", "F-16")
        Using form = Shown(Of DREP_Man.Form1)()
            Assert.AreEqual("000000009", Box(form, "txtNiin"))
            Assert.AreEqual("PN-9", Box(form, "txtPN"))
            Assert.AreEqual("F-16", Box(form, "txtMDS"))
            Assert.AreEqual("1560", Box(form, "txtFSC"))
            Assert.AreEqual("AB", Box(form, "txtMMAC"))
            Assert.AreEqual("PANEL", Box(form, "txtNoun"))
            Assert.AreEqual("ORG1", Box(form, "txtOrg"))
            Assert.AreEqual("S1", Box(form, "txtSOS"))
        End Using
    End Sub

    <Test>
    Public Sub DREPManNavigatorStepsMtpMasterOnly()
        PutTwoMtpMasterRows()
        StandIn.Execute("INSERT INTO [dbo].[problems_table] (niin, P_N) VALUES (@p0, @p1)", "000000009", "PN-9")
        Using form = Shown(Of DREP_Man.Form1)()
            Dim nav = Navigator(form)
            ' The count comes from the two MTP_master rows alone; the problems_table row does not
            ' add to it.
            Assert.AreEqual("of 2", nav.CountItem.Text)
            nav.MoveNextItem.PerformClick()
            Assert.AreEqual("2", nav.PositionItem.Text)
            Assert.AreEqual("1680", Box(form, "txtFSC"))
            Assert.AreEqual("VALVE", Box(form, "txtNoun"))
            Assert.AreEqual("S2", Box(form, "txtSOS"))
            ' FSC, Noun and SOS have moved to the second row while txtNiin still shows
            ' problems_table's value, so the navigator moves only the MTP_master boxes.
            Assert.AreEqual("000000009", Box(form, "txtNiin"))
            nav.MoveFirstItem.PerformClick()
            Assert.AreEqual("1560", Box(form, "txtFSC"))
        End Using
    End Sub

    <Test>
    Public Sub DREPManOpensOnAnEmptyDatabase()
        ' With nothing inserted, every cleared table is empty, and Load must still finish with
        ' blank boxes and a count of 0.
        Using form = Shown(Of DREP_Man.Form1)()
            Assert.AreEqual("", Box(form, "txtNiin"))
            Assert.AreEqual("", Box(form, "txtMDS"))
            Assert.AreEqual("", Box(form, "txtFSC"))
            Assert.AreEqual("of 0", Navigator(form).CountItem.Text)
        End Using
    End Sub

    <Test>
    Public Sub WindowsApplication1ShowsTheFirstRowOnLoad()
        PutTwoMtpMasterRows()
        Using form = Shown(Of WindowsApplication1.Form1)()
            ' Here txtNiin shows MTP_master's first NIIN, unlike DREPMan's form, where the same
            ' box name shows problems_table's value.
            Assert.AreEqual("000000001", Box(form, "txtNiin"))
            Assert.AreEqual("1560", Box(form, "txtFSC"))
            Assert.AreEqual("PANEL", Box(form, "txtNoun"))
            Assert.AreEqual("AB", Box(form, "txtMMAC"))
        End Using
    End Sub

    <Test>
    Public Sub WindowsApplication1NavigatorMovesToTheNextRow()
        PutTwoMtpMasterRows()
        Using form = Shown(Of WindowsApplication1.Form1)()
            Navigator(form).MoveNextItem.PerformClick()
            Assert.AreEqual("000000002", Box(form, "txtNiin"))
            Assert.AreEqual("CD", Box(form, "txtMMAC"))
        End Using
    End Sub
End Class
