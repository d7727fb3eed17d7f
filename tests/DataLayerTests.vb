Imports DAS51.DAS5DatabaseDataSetTableAdapters

Public Class DataLayerTests
    ''' <summary>
    ''' Inserts one site with fixed values; only the name and the owner flag vary, and the three gas
    ''' columns are stored as NULL. It returns the row count that Insert reports, which the tests
    ''' expect to be 1.
    ''' </summary>
    Private Shared Function InsertSite(ByVal adapter As MessorteTableAdapter, ByVal name As String, ByVal owner As Boolean) As Integer
        Return adapter.Insert("A-1", name, "Beispielweg 1", "12345", "Musterstadt", "Frau Muster", "01234", "info@example.org",
            "0170", "Keller", "01235", 7, owner, "Z-9", "W-3", "Öl", "0,6 gph", "60°", "12 bar", Nothing, Nothing, Nothing,
            "Kesselbau", "K 20", "20", "kW", "2001", "Brennerbau", "B 1", "22", "kW", "2002", "S-1", "A-5")
    End Function

    <Fact>
    Public Sub MessorteInsertUpdateAndDeleteWorkOnTheRowWithThatId()
        ' Each test gets a fresh database file in a folder of its own, so row counts start from an
        ' empty table.
        TestDatabase.Create()
        Dim adapter As New MessorteTableAdapter()
        Assert.Equal(1, InsertSite(adapter, "Heizraum", True))
        Assert.Equal(1, InsertSite(adapter, "Dachzentrale", False))

        Dim table = adapter.GetData()
        Assert.Equal(2, table.Rows.Count)
        ' Rows are picked by name, so the checks do not depend on the order in which GetData
        ' returns them.
        Dim first = table.Select("Messortname = 'Heizraum'")(0)
        Assert.Equal(True, first("Wieeigentümer"))
        Assert.Equal("0,6 gph", first("Düsengröße_Öl"))
        ' KUNDENID comes back as a Long; an Integer 7 would not be equal to the boxed Long, so the
        ' literal is 7L.
        Assert.Equal(7L, first("KUNDENID"))
        Assert.Equal(False, table.Select("Messortname = 'Dachzentrale'")(0)("Wieeigentümer"))
        ' Insert returns only a count, so the id that the database gave the row is read back from
        ' the filled table.
        Dim id = CLng(first("MESSORTID"))

        ' Update takes the new values in Insert's order, followed by the id of the row to change.
        ' Nothing is stored as NULL, which is why Strasse is DBNull below, while the other row
        ' keeps its street.
        Assert.Equal(1, adapter.Update("A-2", "Heizraum neu", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, 8, False, "Z-10", Nothing, "Gas", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, id))
        table = adapter.GetData()
        ' Rows.Find works here because the typed table makes MESSORTID its primary key.
        Dim changed = table.Rows.Find(id)
        Assert.Equal("Heizraum neu", changed("Messortname"))
        Assert.Equal(False, changed("Wieeigentümer"))
        Assert.Equal("Z-10", changed("Zählernummer"))
        Assert.Equal(DBNull.Value, changed("Strasse"))
        Assert.Equal("Beispielweg 1", table.Select("Messortname = 'Dachzentrale'")(0)("Strasse"))

        ' Delete by id removes one row; after that, Find returns Nothing and only the other site
        ' is left.
        Assert.Equal(1, adapter.Delete(id))
        table = adapter.GetData()
        Assert.Equal(1, table.Rows.Count)
        Assert.Null(table.Rows.Find(id))
    End Sub

    <Fact>
    Public Sub MessungenInsertKeepsDatesAndUmlautColumns()
        TestDatabase.Create()
        Dim adapter As New MessungenTableAdapter()
        ' The start time includes seconds, so the comparison shows that a Date goes through the
        ' database without losing them.
        Dim start = New Date(2026, 3, 14, 9, 30, 15)
        ' The arguments follow the table's column order without MESSUNGID: start, end, type,
        ' KUNDENID, MESSORTID, Bemerkung, Messgerät, Techniker.
        Assert.Equal(1, adapter.Insert(start, start.AddMinutes(5), "Abgas", 7, 3, "ohne Befund", "Gerät 1", "Max Mustermann"))
        ' This row has no dates and no customer, so Date and Long parameters given Nothing must be
        ' stored as NULL.
        Assert.Equal(1, adapter.Insert(Nothing, Nothing, "Druck", Nothing, 4, Nothing, Nothing, Nothing))

        Dim row = adapter.GetData().Select("TypMessung = 'Abgas'")(0)
        Assert.Equal(start, row("StartMessung"))
        Assert.Equal(start.AddMinutes(5), row("EndeMessung"))
        Assert.Equal(3L, row("MESSORTID"))
        Assert.Equal("Gerät 1", row("Messgerät"))

        Dim id = CLng(row("MESSUNGID"))
        ' Passing Nothing for EndeMessung clears a date that was set, as the DBNull check below
        ' shows.
        Assert.Equal(1, adapter.Update(start, Nothing, "Abgas", 7, 3, "geprüft", "Gerät 2", "Max Mustermann", id))
        Dim table = adapter.GetData()
        Assert.Equal("Gerät 2", table.Rows.Find(id)("Messgerät"))
        Assert.Equal(DBNull.Value, table.Rows.Find(id)("EndeMessung"))
        Assert.Equal(DBNull.Value, table.Select("TypMessung = 'Druck'")(0)("Bemerkung"))
        Assert.Equal(1, adapter.Delete(id))
        ' Only the row of type "Druck" remains after the delete.
        Assert.Equal(1, adapter.GetData().Rows.Count)
    End Sub

    <Fact>
    Public Sub UpdateOfAFilledTableSavesAddedChangedAndDeletedRows()
        TestDatabase.Create()
        Dim adapter As New MessorteTableAdapter()
        InsertSite(adapter, "bleibt", False)
        InsertSite(adapter, "wird geändert", False)
        InsertSite(adapter, "wird gelöscht", False)

        ' The program's own typed data set is filled here instead of GetData's table, so the
        ' columns built in DAS5DatabaseDataSet are used for Update.
        Dim data As New DAS51.DAS5DatabaseDataSet()
        Assert.Equal(3, adapter.Fill(data.Messorte))
        data.Messorte.Select("Messortname = 'wird geändert'")(0)("Wieeigentümer") = True
        data.Messorte.Select("Messortname = 'wird gelöscht'")(0).Delete()
        ' The new row takes -1 from the key's seed. The saved row read back later has an id above
        ' zero, so the database gives it its own id.
        Dim added = data.Messorte.NewRow()
        added("Messortname") = "neu"
        added("Öldruck_Öl") = "10 bar"
        data.Messorte.Rows.Add(added)
        ' Three rows are written: one changed, one deleted and one added. The row left untouched
        ' is not counted.
        Assert.Equal(3, adapter.Update(data.Messorte))

        Dim table = adapter.GetData()
        Assert.Equal(3, table.Rows.Count)
        Assert.Equal(True, table.Select("Messortname = 'wird geändert'")(0)("Wieeigentümer"))
        Assert.Equal(False, table.Select("Messortname = 'bleibt'")(0)("Wieeigentümer"))
        Assert.Empty(table.Select("Messortname = 'wird gelöscht'"))
        Dim saved = table.Select("Messortname = 'neu'")(0)
        Assert.Equal("10 bar", saved("Öldruck_Öl"))
        Assert.True(CLng(saved("MESSORTID")) > 0)
    End Sub
End Class
