Imports System.Collections.Generic
Imports DAS51
Imports DAS51.DAS5DatabaseDataSetTableAdapters

Public Class HauptFrmTests
    <Fact>
    Public Sub ShowsTheSitesAndMeasurementsAndSavesAnAddedSite()
        TestDatabase.Create()
        Dim sites As New MessorteTableAdapter()
        sites.Insert("A-1", "Heizraum", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            True, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim measurements As New MessungenTableAdapter()
        measurements.Insert(New Date(2026, 5, 4, 10, 0, 0), Nothing, "Abgas", Nothing, 1, Nothing, "Gerät 1", Nothing)

        Dim form As New HauptFrm()
        ShowDialog(form, Sub()
                             Assert.Equal("Heizraum", form.MessorteDataGridView.Rows(0).Cells("Messortname").Value)
                             Assert.Equal("Abgas", form.MessungenDataGridView.Rows(0).Cells("TypMessung").Value)
                             ' Typed into the grid's new row, and saved while the cell is still being edited.
                             Dim grid = form.MessorteDataGridView
                             grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells("Messortname")
                             grid.BeginEdit(False)
                             grid.EditingControl.Text = "Dachzentrale"
                             form.SpeichernToolStripMenuItem.PerformClick()
                         End Sub)
        Assert.Equal(1, sites.GetData().Select("Messortname = 'Dachzentrale'").Length)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensANewDialogEveryTime()
        TestDatabase.Create()
        Dim form As New HauptFrm()
        Dim opened As New List(Of String)
        ShowDialog(form, Sub()
                             For Each item In {form.MessgeraetToolStripMenuItem, form.EigeneDatenToolStripMenuItem,
                                               form.MessgeraetToolStripMenuItem, form.EigeneDatenToolStripMenuItem}
                                 form.BeginInvoke(Sub()
                                                      Dim dialog = Application.OpenForms(Application.OpenForms.Count - 1)
                                                      opened.Add(dialog.GetType().Name)
                                                      dialog.Close()
                                                  End Sub)
                                 item.PerformClick()
                             Next
                         End Sub)
        Assert.Equal({"MessgeraetFrm", "EigeneDatenFrm", "MessgeraetFrm", "EigeneDatenFrm"}, opened)
    End Sub
End Class
