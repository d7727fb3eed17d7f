Public Class HauptFrm

    Private Sub HauptFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadTables()
    End Sub

    ' The grids are bound once the tables are filled: under Mono a bound DataGridView does not
    ' show the rows that Fill loads. The tables are filled again after saving, because the table
    ' adapters' INSERT does not read back the ids that the database gives, and a row that keeps its
    ' negative in-memory id cannot be updated or deleted later.
    Private Sub LoadTables()
        MessorteDataGridView.DataSource = Nothing
        MessungenDataGridView.DataSource = Nothing
        MessorteTableAdapter.Fill(DAS5DatabaseDataSet.Messorte)
        MessungenTableAdapter.Fill(DAS5DatabaseDataSet.Messungen)
        MessorteDataGridView.DataSource = MessorteBindingSource
        MessungenDataGridView.DataSource = MessungenBindingSource
    End Sub

    Private Sub NeuerMessortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuerMessortToolStripMenuItem.Click
        MessorteBindingSource.AddNew()
    End Sub

    Private Sub NeueMessungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeueMessungToolStripMenuItem.Click
        MessungenBindingSource.AddNew()
    End Sub

    Private Sub MessgeraetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessgeraetToolStripMenuItem.Click
        ' Both dialogs dispose themselves when they close, so each showing needs a new instance.
        Dim dialog As New MessgeraetFrm()
        dialog.ShowDialog(Me)
    End Sub

    Private Sub EigeneDatenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EigeneDatenToolStripMenuItem.Click
        Dim dialog As New EigeneDatenFrm()
        dialog.ShowDialog(Me)
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        Me.Validate()
        ' Under Mono Validate does not end the grids' edits, so a cell still being typed in is ended here.
        MessorteDataGridView.EndEdit()
        MessungenDataGridView.EndEdit()
        MessorteBindingSource.EndEdit()
        MessungenBindingSource.EndEdit()
        MessorteTableAdapter.Update(DAS5DatabaseDataSet.Messorte)
        MessungenTableAdapter.Update(DAS5DatabaseDataSet.Messungen)
        LoadTables()
    End Sub
End Class
