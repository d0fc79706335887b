''' <summary>
''' The typed DataSet MANUTENZIONEDataSet2 and its table adapters with plain SQL, on a fresh plant
''' made from the template: what the main window, the suppliers and the spares registers fill and save.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class DataSetTests

    ''' <summary>
    ''' Runs before every test, so each test's inserts go into a plant newly made from the template,
    ''' and TearDown's Clear runs after each one.
    ''' </summary>
    <SetUp>
    Public Sub SetUp()
        TestDatabase.NewPlant()
    End Sub

    <TearDown>
    Public Sub TearDown()
        TestDatabase.Clear()
    End Sub

    ''' <summary>
    ''' Runs the text on the application's open connection and returns the first column of the first
    ''' row; the INSERT calls ignore that result.
    ''' </summary>
    Private Shared Function Sql(ByVal text As String) As Object
        Return New SqlServerCe.SqlCeCommand(text, AppDatabase.Cnn).ExecuteScalar()
    End Function

    ''' <summary>
    ''' Gives the column's value for every row in row order, as an object array, so a whole column
    ''' can be matched against an array literal in one assertion.
    ''' </summary>
    Private Shared Function Values(ByVal table As DataTable, ByVal column As String) As Object()
        Return table.Rows.Cast(Of DataRow).Select(Function(r) r(column)).ToArray
    End Function

    <Test>
    Public Sub MainWindowFillsThePlantTablesInOrder_UpToTheMachineStatesAdapter()
        Sql("INSERT INTO MPrevExec (MPEX_ID, MPEX_MP_ID, MPEX_UTEX_ID) VALUES (4, 3, 9)")
        ' Plan 5 has no MPREVMAC row, and the assertions expect MPrevView to hold only plan 3 with
        ' machine 7, so its fill keeps only plans linked to a machine; Intervallo 30 comes back as
        ' manmac_freq.
        Sql("INSERT INTO MPREVTABLE (Id_MPrev, Titolo, Numero_Stabilimento, Intervallo) VALUES (3, 'Lubrificazione', 1, 30), (5, 'Senza macchine', 1, 30)")
        Sql("INSERT INTO MPREVMAC (IDMPREVMAC, IDMPREV, IDMAC, TYPE) VALUES (1, 3, 7, 0)")
        ' No column list here, so the values follow the table's column order: id, description,
        ' then the flag read back as macstatus_needhour (1 gives True, 0 False).
        Sql("INSERT INTO tbl_macstatus VALUES (1, 'In marcia', 1), (2, 'Fermo', 0)")
        Dim main As New MDIParent1
        ' DataSet1 is a non-public instance property of MDIParent1, read by reflection so the test
        ' can inspect the tables PopulateDataset fills.
        Dim ds = CType(GetType(MDIParent1).GetProperty("DataSet1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main), MANUTENZIONEDataSet2)
        Try
            main.PopulateDataset()
        Catch ex As ArgumentException
            ' PopulateDataset stops at the machine-states adapter, whose SQL is hidden (blank).
        End Try
        main.Dispose()

        ' Only the tables filled before the throw are asserted; the single MPrevExec row comes
        ' back with its id 4.
        Assert.That(ds.MPrevExecView.Count, [Is].EqualTo(1))
        Assert.That(ds.MPrevExecView(0).mpex_id, [Is].EqualTo(4))
        Assert.That(ds.MPrevView.Rows.Count, [Is].EqualTo(1))
        Dim plan = CType(ds.MPrevView.Rows(0), MANUTENZIONEDataSet2.MPrevViewRow)
        Assert.That({plan.MPrev_id, plan.manmac_mac_id, plan.manmac_freq}, [Is].EqualTo({3, 7, 30}))
        Assert.That(plan.MPrev_desc, [Is].EqualTo("Lubrificazione"))
        Assert.That(Values(ds.tbl_macstatus, "macstatus_desc"), [Is].EqualTo({"In marcia", "Fermo"}))
        Assert.That(ds.tbl_macstatus(0).macstatus_needhour, [Is].True)
        Assert.That(ds.tbl_macstatus(1).macstatus_id, [Is].EqualTo(2S))
    End Sub

    <Test>
    Public Sub SuppliersSavedThroughTheAdapter_ComeBackOnTheNextFill()
        Sql("INSERT INTO Fornitori (for_id, for_desc, for_tel) VALUES (1, 'Alfa', '011 1'), (2, 'Beta', NULL)")
        Dim adapter As New MANUTENZIONEDataSet2TableAdapters.FornitoriTableAdapter
        Dim ds As New MANUTENZIONEDataSet2
        ' Fill returns the number of rows loaded: Alfa and Beta.
        Assert.That(adapter.Fill(ds.Fornitori), [Is].EqualTo(2))
        Dim stored = ds.Fornitori.Rows.Cast(Of MANUTENZIONEDataSet2.FornitoriRow).ToArray
        stored(0).for_desc = "Alfa srl"
        stored(1).Delete()
        ' The new row is set through column names rather than typed members; for_id is given as a
        ' Short.
        Dim added = ds.Fornitori.NewRow
        added("for_id") = 3S
        added("for_desc") = "Gamma"
        added("for_città") = "Torino"
        added("for_costruttore") = True
        ds.Fornitori.Rows.Add(added)
        ' 3 is the rows written: one changed (Alfa), one deleted (Beta), one added (Gamma).
        Assert.That(adapter.Update(ds.Fornitori), [Is].EqualTo(3))

        Dim again As New MANUTENZIONEDataSet2
        adapter.Fill(again.Fornitori)
        Assert.That(Values(again.Fornitori, "for_desc"), [Is].EqualTo({"Alfa srl", "Gamma"}))
        Dim saved = again.Fornitori.Rows.Cast(Of MANUTENZIONEDataSet2.FornitoriRow).ToArray
        ' Alfa's phone comes back unchanged, so saving the changed description left its other
        ' columns as they were.
        Assert.That(saved(0).for_tel, [Is].EqualTo("011 1"))
        Assert.That(saved(1).for_città, [Is].EqualTo("Torino"))
        Assert.That(saved(1).for_costruttore, [Is].True)
    End Sub

    <Test>
    Public Sub SupplierLinksFillWithTheirSupplier_AndASparesLinksAreDeletedWithIt()
        Sql("INSERT INTO ANAGRAFICA_RICAMBI (IDCRICAMBIO, CODICE, COSTO) VALUES (8, 'C-8', 2.5), (9, 'C-9', 4)")
        Sql("INSERT INTO Fornitori (for_id, for_desc, IDCFORNITORE, DITTA) VALUES (1, 'Alfa', 1, 'Alfa srl')")
        Sql("INSERT INTO FORNITORI_RICAMBI (IDCRICAMBIO_FORNITURA, IDCFORNITORE, IDCRICAMBIO, ARTICOLO) VALUES (1, 1, 8, 'A-8'), (2, 1, 9, 'A-9')")
        Dim adapter As New MANUTENZIONEDataSet2TableAdapters.Fornitori_RicambiTableAdapter
        Dim ds As New MANUTENZIONEDataSet2
        ' Both links belong to supplier 1, whose IDCFORNITORE matches the links' IDCFORNITORE.
        Assert.That(adapter.Fill(ds.Fornitori_Ricambi), [Is].EqualTo(2))
        ' ARTICOLO is read as for_cod, and DITTA is the linked supplier's, repeated on each link.
        Assert.That(Values(ds.Fornitori_Ricambi, "for_cod"), [Is].EqualTo({"A-8", "A-9"}))
        Assert.That(Values(ds.Fornitori_Ricambi, "DITTA"), [Is].EqualTo({"Alfa srl", "Alfa srl"}))

        ' Deletes the links whose spare is 8; 1 is the rows removed, leaving only spare 9's link.
        Assert.That(adapter.Supplier4SpareDelete(8), [Is].EqualTo(1))
        ' group_concat returns text, hence the string "9".
        Assert.That(Sql("SELECT group_concat(IDCRICAMBIO) FROM FORNITORI_RICAMBI"), [Is].EqualTo("9"))
    End Sub

    <Test>
    Public Sub RenamedPlantIsSavedThroughTheAdapter()
        ' No column list: plant id, then its description.
        Sql("INSERT INTO Stabilimento VALUES (1, 'Stabilimento 1'), (2, 'Stabilimento 2')")
        Dim adapter As New MANUTENZIONEDataSet2TableAdapters.StabilimentoTableAdapter
        Dim ds As New MANUTENZIONEDataSet2
        adapter.Fill(ds.Stabilimento)
        ds.Stabilimento.FindBystb_id(2).stb_desc = "Reparto presse"
        ' Only the renamed plant 2 is written, so Update reports 1 row.
        Assert.That(adapter.Update(ds.Stabilimento), [Is].EqualTo(1))

        Dim again As New MANUTENZIONEDataSet2
        adapter.Fill(again.Stabilimento)
        Assert.That(Values(again.Stabilimento, "stb_desc"), [Is].EqualTo({"Stabilimento 1", "Reparto presse"}))
    End Sub

    <Test>
    Public Sub SparesSavedThroughTheAdapter_AreTheRowsOfTheSparesTable()
        Dim adapter As New MANUTENZIONEDataSet2TableAdapters.RicambiTableAdapter
        Dim ds As New MANUTENZIONEDataSet2
        ' Arguments in the order the assertions read them back: id 8, description, internal code,
        ' unit 2, brand 4, part number, category 1.
        ds.Ricambi.AddRicambiRow(8, "Cuscinetto", "C-8", 2, 4, "6204", 1)
        Assert.That(adapter.Update(ds.Ricambi), [Is].EqualTo(1))
        ' The data set's ric_desc is stored in the table's Codice column and ric_id in ID, so the
        ' adapter maps names that differ from the table's.
        Assert.That(Sql("SELECT Codice FROM Ricambi WHERE ID = 8"), [Is].EqualTo("Cuscinetto"))

        Dim again As New MANUTENZIONEDataSet2
        adapter.Fill(again.Ricambi)
        Dim spare = again.Ricambi.FindByric_id(8)
        Assert.That({spare.ric_desc, spare.ric_codint, spare.ric_partnum}, [Is].EqualTo({"Cuscinetto", "C-8", "6204"}))
        Assert.That({spare.ric_um, spare.ric_marca, spare.ric_categ}, [Is].EqualTo({2, 4, 1}))
    End Sub
End Class
