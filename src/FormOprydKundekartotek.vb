' Fills the form's Kunder table from the database when the form loads.
Imports calvaNex.dsOprydningTableAdapters

Public Class FormOprydKundekartotek

  Private Sub FormOprydKundekartotek_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' The connection string must be set before Fill, which opens this connection.
    KunderTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr

    KunderTableAdapter.Fill(DsOprydning.Kunder)
    
  End Sub


End Class
