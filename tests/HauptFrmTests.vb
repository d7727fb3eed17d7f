Imports System.Collections.Generic
Imports System.Reflection
Imports DAS51
Imports DAS51.DAS5DatabaseDataSetTableAdapters

Public Class HauptFrmTests
    <Fact>
    Public Sub ShowsTheSitesAndMeasurementsAndSavesAnAddedSiteAgainAfterEachChange()
        ' A fresh database holds one site and one measurement, so the first row of each grid is
        ' known.
        TestDatabase.Create()
        Dim sites As New MessorteTableAdapter()
        ' Only Anlagennummer, Messortname and Wieeigentümer get values; every Nothing is stored as
        ' NULL.
        sites.Insert("A-1", "Heizraum", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            True, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim measurements As New MessungenTableAdapter()
        measurements.Insert(New Date(2026, 5, 4, 10, 0, 0), Nothing, "Abgas", Nothing, 1, Nothing, "Gerät 1", Nothing)

        Dim form As New HauptFrm()
        ' Reads the database again on each call and joins the site names sorted by Messortname.
        ' "Dachzentrale,Heizraum" therefore shows what was saved, in alphabetical order.
        Dim names = Function() String.Join(",", sites.GetData().Select("", "Messortname").Select(Function(row) row("Messortname")))
        ShowDialog(form, Sub()
                             Dim grid = form.MessorteDataGridView
                             ' The grid's columns are named after the data columns. Finding the
                             ' loaded rows shows that LoadTables bound the grids after filling the
                             ' tables.
                             Assert.Equal("Heizraum", grid.Rows(0).Cells("Messortname").Value)
                             Assert.Equal("Abgas", form.MessungenDataGridView.Rows(0).Cells("TypMessung").Value)
                             ' Typed into a site added through the menu, and saved while the cell is still being edited.
                             Dim type = Sub(row As Integer, text As String)
                                            ' Makes the row's name cell current, opens its editor
                                            ' and sets its text without ending the edit, so saving
                                            ' has to end the edit itself.
                                            grid.CurrentCell = grid.Rows(row).Cells("Messortname")
                                            grid.BeginEdit(False)
                                            grid.EditingControl.Text = text
                                            form.SpeichernToolStripMenuItem.PerformClick()
                                        End Sub
                             form.NeuerMessortToolStripMenuItem.PerformClick()
                             Assert.Equal(2, grid.Rows.Count)
                             ' The first save inserts the row. The second must change that same
                             ' row, and the list of names proves it: two sites, not three.
                             type(1, "Dachzentrale")
                             Assert.Equal("Dachzentrale,Heizraum", names())
                             type(1, "Dachzentrale Nord")
                             Assert.Equal("Dachzentrale Nord,Heizraum", names())
                             ' Deleted as the Delete key deletes the selected rows.
                             grid.ClearSelection()
                             grid.Rows(1).Selected = True
                             ' ProcessDeleteKey is not public, so the test reaches it through
                             ' reflection.
                             GetType(DataGridView).GetMethod("ProcessDeleteKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {Keys.Delete})
                             form.SpeichernToolStripMenuItem.PerformClick()
                             Assert.Equal("Heizraum", names())
                         End Sub)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensANewDialogEveryTime()
        TestDatabase.Create()
        Dim form As New HauptFrm()
        Dim opened As New List(Of String)
        ShowDialog(form, Sub()
                             ' Each item is clicked twice, so the second click must make a new
                             ' dialog; showing a disposed form again would throw.
                             For Each item In {form.MessgeraetToolStripMenuItem, form.EigeneDatenToolStripMenuItem,
                                               form.MessgeraetToolStripMenuItem, form.EigeneDatenToolStripMenuItem}
                                 ' Queued before the click, because PerformClick blocks in
                                 ' ShowDialog. The queued action runs from the dialog's message
                                 ' loop, records the newest open form and closes it, which lets
                                 ' the click return.
                                 form.BeginInvoke(Sub()
                                                      Dim dialog = Application.OpenForms(Application.OpenForms.Count - 1)
                                                      opened.Add(dialog.GetType().Name)
                                                      dialog.Close()
                                                  End Sub)
                                 item.PerformClick()
                             Next
                         End Sub)
        ' The names come out in click order, one dialog for each click.
        Assert.Equal({"MessgeraetFrm", "EigeneDatenFrm", "MessgeraetFrm", "EigeneDatenFrm"}, opened)
    End Sub
End Class
