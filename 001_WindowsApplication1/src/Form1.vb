''' <summary>
''' Fills the dataset's MTP_master table through its table adapter when the form loads.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MTP_masterTableAdapter.Fill(Me.MAN_DREPDataSet.MTP_master)

    End Sub
End Class
