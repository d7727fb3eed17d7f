''' <summary>
''' The typed DataSet of DAS5Database.sdf: the tables Messorte and Messungen with the columns of
''' the table adapters' mappings. MESSORTID and MESSUNGID are numbered by the database; new rows
''' get negative numbers until they are saved and filled again.
''' </summary>
Public Class DAS5DatabaseDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Both tables are created with the data set and added to Tables in the constructor; as
    ''' ReadOnly fields they keep pointing at those same tables, which HauptFrm fills and the tests
    ''' pass to the adapters.
    ''' </summary>
    Public ReadOnly Messorte As New MessorteDataTable()
    Public ReadOnly Messungen As New MessungenDataTable()

    Public Sub New()
        DataSetName = "DAS5DatabaseDataSet"
        Tables.Add(Messorte)
        Tables.Add(Messungen)
    End Sub

    ''' <summary>
    ''' Splits the comma list and adds one column of the given type for each name, in list order.
    ''' For example, "KUNDENID,MESSORTID" gives two Long columns. Spaces after a comma would become
    ''' part of the next name.
    ''' </summary>
    Private Shared Sub AddColumns(ByVal table As Global.System.Data.DataTable, ByVal type As Type, ByVal names As String)
        For Each name As String In names.Split(","c)
            table.Columns.Add(name, type)
        Next
    End Sub

    ''' <summary>
    ''' Numbers rows added in memory -1, -2, -3 and so on, stepping down from the seed. Making the
    ''' column the primary key keeps it unique and non-null, and lets Rows.Find look a row up by its
    ''' id, as the tests do.
    ''' </summary>
    Private Shared Sub AddKey(ByVal table As Global.System.Data.DataTable, ByVal name As String)
        Dim column = table.Columns.Add(name, GetType(Long))
        column.AutoIncrement = True
        column.AutoIncrementSeed = -1
        column.AutoIncrementStep = -1
        table.PrimaryKey = {column}
    End Sub

    Public Class MessorteDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Messorte")
            ' Columns are added in this order, so a grid that makes its own columns shows them in
            ' this order. Fill matches them to the query's columns by name, not by position.
            AddColumns(Me, GetType(String), "Anlagennummer,Messortname,Strasse,PLZ,Ort,Ansprechpartner,Telefon,Email,Mobiltelefon,Bemerkung,Telefax")
            AddColumns(Me, GetType(Long), "KUNDENID")
            AddKey(Me, "MESSORTID")
            ' Wieeigentümer is the only Boolean column; the tests check that True and False both
            ' come back unchanged.
            AddColumns(Me, GetType(Boolean), "Wieeigentümer")
            AddColumns(Me, GetType(String), "Zählernummer,Werksnummer,Brennstoff,Düsengröße_Öl,Sprühwinkel_Öl,Öldruck_Öl," &
                "Leitungsart_Gas,Leitungsvolumen_Gas,Betriebsdruck_Gas,Kessel_Hersteller,Kessel_Typ,Kessel_Leistung," &
                "Kessel_Leistung_Einheit,Kessel_Herstellungsjahr,Brenner_Hersteller,Brenner_Typ,Brenner_Leistung," &
                "Brenner_Leistung_Einheit,Brenner_Herstellungsjahr,Brenner_Seriennummer,Brenner_Artikelnummer,Motor_Leistung_Einheit")
        End Sub
    End Class

    Public Class MessungenDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Messungen")
            ' Date columns keep the time of day, which the tests check down to the second.
            AddColumns(Me, GetType(Date), "StartMessung,EndeMessung")
            AddColumns(Me, GetType(String), "TypMessung")
            AddColumns(Me, GetType(Long), "KUNDENID,MESSORTID")
            AddKey(Me, "MESSUNGID")
            AddColumns(Me, GetType(String), "Bemerkung,Messgerät,Techniker")
        End Sub
    End Class
End Class
