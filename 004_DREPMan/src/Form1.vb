''' <summary>
''' On load, fills the dataset's MTP_master table through its table adapter.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MtP_masterTableAdapter1.Fill(Me.MaN_DREPDataSet1.MTP_master)

    End Sub
End Class
