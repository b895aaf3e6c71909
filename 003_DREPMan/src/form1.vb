''' <summary>
''' Fills six tables of MaN_DREPDataSet1 from their table adapters when the form loads.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The Fill calls run one after another, so if one throws, the tables listed after it stay
    ''' unfilled.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Problems_tableTableAdapter.Fill(Me.MaN_DREPDataSet1.problems_table)
        Me.Select_Airframe_by_NIINTableAdapter.Fill(Me.MaN_DREPDataSet1.Select_Airframe_by_NIIN)
        Me.MTAA_BO_BURNDOWN_DATATableAdapter.Fill(Me.MaN_DREPDataSet1.MTAA_BO_BURNDOWN_DATA)
        Me.Dbo_MasterQueryTableTableAdapter.Fill(Me.MaN_DREPDataSet1.dbo_MasterQueryTable)
        Me.Dbo_ApplicationDataTableAdapter.Fill(Me.MaN_DREPDataSet1.dbo_ApplicationData)
        Me.MtP_masterTableAdapter1.Fill(Me.MaN_DREPDataSet1.MTP_master)

    End Sub
End Class
