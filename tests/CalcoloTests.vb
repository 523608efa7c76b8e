''' <summary>
''' Drives the calculation forms through their default instances as a user would, checking both the
''' shown values and the stored rows. Each test starts from an empty database with
''' OperazioneDatiAttivita, DensCarIncLegno and PresenzaLegno reset, and closes every form
''' afterwards. Catalogue rows and the current project are written straight to the database before
''' the forms are filled and clicked; message texts and input-box answers pass through Aiuto.
''' </summary>
<TestFixture>
Public Class CalcoloTests

    <SetUp>
    Public Sub Prepara()
        NuovoDatabase()
        OperazioneDatiAttivita = ""
        DensCarIncLegno = 0
        PresenzaLegno = ""
    End Sub

    <TearDown>
    Public Sub Chiudi()
        ChiudiForme()
    End Sub

    ''' <summary>
    ''' Re-read on each use, so every Record! access sees the row as it is at that moment, for the
    ''' project that ProgettoCorrente made current.
    ''' </summary>
    Private Function Record() As DataRow
        Return Righe("SELECT * FROM tblRecords WHERE idRecord = ?", IdRecordCorr).Rows(0)
    End Function

    <Test>
    Public Sub ActivityLoadIsTheNominalValueTimesTheFractileAndIsStored()
        Righe("INSERT INTO tblAttivita (Attivita, ValoreNomCarInc, Frattile80) VALUES ('Uffici', 400, 1.2)")
        ProgettoCorrente(1)
        With Forme.ValorePerAttivita
            .Show()
            ' Setting -1 before 0 makes the choice a change, so the combo's selection handler runs
            ' even when the first entry was already shown.
            .ComboAttivita.SelectedIndex = -1
            .ComboAttivita.SelectedIndex = 0
            .txtAreaComp.Text = "600"
            .cmdAvanti.PerformClick()
        End With
        ' 480 is the nominal 400 times the fractile 1.2; area 600 and fractile 1.2 are stored as
        ' entered, and FattoreRischio1 opens next.
        Assert.AreEqual({"Uffici", 480.0, 600.0, 1.2}, {Record!TipologiaAttivita, Record!DensCarInc, Record!Area, Record!Frattile})
        Assert.IsTrue(Forme.FattoreRischio1.Visible)
    End Sub

    <Test>
    Public Sub EachActivityShowsItsOwnLoadAlsoWithTheSameFractile()
        Righe("INSERT INTO tblAttivita (Attivita, ValoreNomCarInc, Frattile80) VALUES ('Deposito carta', 1200, 1)")
        Righe("INSERT INTO tblAttivita (Attivita, ValoreNomCarInc, Frattile80) VALUES ('Uffici', 420, 1)")
        With Forme.ValorePerAttivita
            .Show()
            .ComboAttivita.SelectedIndex = 0
            ' The shown load must follow the chosen row: 420, not the 1200 of the first activity,
            ' though both fractiles are 1.
            .ComboAttivita.SelectedIndex = 1
            Assert.AreEqual(Format(420, "#,##0.00"), .Valoreqf.Text)
            .txtValoreMJm2.Text = "1000"
            Assert.AreEqual(Format(1000, "#,##0.00"), .Valoreqf.Text)
        End With
    End Sub

    <Test>
    Public Sub ActivitiesAreAddedToTheListAndDeletedFromIt()
        Forme.ValorePerAttivita.Show()
        ' Answers for the two input boxes that the add button opens, taken in order: the name,
        ' then its value.
        Immissioni.Enqueue("Biblioteche")
        Immissioni.Enqueue("1500")
        Forme.ValorePerAttivita.cmdAggAttivitaAlDB.PerformClick()
        Assert.AreEqual("Biblioteche", Righe("SELECT Attivita FROM tblAttivita").Rows(0)(0))
        Forme.ValorePerAttivita.ComboAttivita.SelectedIndex = 0
        ' With the only activity selected, Command3 deletes it from the table and the combo; the
        ' second click, with nothing left to select, only shows the message.
        Forme.ValorePerAttivita.Command3.PerformClick()
        Assert.AreEqual(0, Righe("SELECT * FROM tblAttivita").Rows.Count)
        Assert.AreEqual(0, Forme.ValorePerAttivita.ComboAttivita.Items.Count)
        Forme.ValorePerAttivita.Command3.PerformClick()
        Assert.AreEqual("Seleziona l'attività da eliminare dalla lista", Messaggi.Last())
        ' Leaving the empty fractile box while no activity is chosen only warns.
        With Forme.ValorePerAttivita
            ' Moving ActiveControl onto the box and then away makes it lose focus while empty,
            ' which is what raises the warning.
            .ActiveControl = .txtFrattile
            .txtFrattile.Text = ""
            .ActiveControl = .txtAreaComp
        End With
        Assert.That(Messaggi.Last(), Does.StartWith("Il valore del frattile 80% immesso"))
    End Sub

    <Test>
    Public Sub WithoutAPdfReaderTheUserIsTold()
        Forme.ValorePerAttivita.Show()
        Clic(Forme.ValorePerAttivita.Button1)
        Assert.That(Messaggi, Has.Some.StartsWith("Non è stato trovato un lettore di file PDF"))
    End Sub

    <Test>
    Public Sub FurnishingsAndGoodsDensityFollowsTheirRows()
        Righe("INSERT INTO tblArredo (Arredo, ValorePerPezzo) VALUES ('Scrivania', 10)")
        Righe("INSERT INTO tblMaterialeInDeposito (MaterialeInDeposito, ValorePerM3) VALUES ('Carta', 100)")
        ProgettoCorrente(2)
        Forme.VisualizzaArredoMerci.Show()
        ' With no grid row chosen, the delete button must only warn; the assertion also requires
        ' this to be the first and only message.
        Forme.VisualizzaArredoMerci.Button3.PerformClick()
        Assert.AreEqual({"Seleziona il record da cancellare"}, Messaggi.ToArray())
        Forme.VisualizzaArredoMerci.Close()
        With Forme.ValorePerArredo
            .Show()
            .txtAreaComp.Text = "10"
            .ComboArredo.SelectedIndex = -1
            .ComboArredo.SelectedIndex = 0
            .txtQta.Text = "5"
            ' Button1 adds the furnishing row and Button2 the goods row, so the goods row becomes
            ' row 1 of the grid used below.
            .Button1.PerformClick()
            .ComboMatDep.SelectedIndex = -1
            .ComboMatDep.SelectedIndex = 0
            .txtQtaMerce.Text = "2"
            ' Packing checked gives the goods row the 1.1 of the expected sum: 50 + 220 = 270 over
            ' 10 m2 is 27.
            .CheckImballo.Checked = True
            .Button2.PerformClick()
            ' (10 x 5 + 100 x 2 x 1.1) / 10
            Assert.AreEqual(Format(27, "#,##0.00"), .Valoreqf.Text)
        End With
        With Forme.VisualizzaArredoMerci
            .Show()
            .DataGridView1.CurrentCell = .DataGridView1.Item(0, 1)
            ' Deleting the goods row leaves 10 x 5 / 10 = 5 in the still open ValorePerArredo and
            ' one detail row in the table.
            .Button3.PerformClick()
        End With
        Assert.AreEqual(Format(5, "#,##0.00"), Forme.ValorePerArredo.Valoreqf.Text)
        Assert.AreEqual(1, Righe("SELECT * FROM tblDettaglio").Rows.Count)
        Forme.ValorePerArredo.cmdAvanti.PerformClick()
        Assert.AreEqual({5.0, 10.0}, {Record!DensCarInc, Record!Area})
    End Sub

    <Test>
    Public Sub ReloadedFurnishingsProjectSpreadsItsRowsOverTheNewArea()
        ProgettoCorrente(2, "(idRecord, Arredo, ValorePerPezzo, QtaArredo) VALUES (@id, 'Scaffale', 430, 50)")
        Forme.CaricaProgetto.Show()
        Forme.CaricaProgetto.DataGridView1.CurrentCell = Forme.CaricaProgetto.DataGridView1.Item(0, 0)
        ' Row 0 is the only stored project; loading it refills ValorePerArredo from its detail
        ' row, so the area alone must recompute.
        Forme.CaricaProgetto.Button1.PerformClick()
        Forme.ValorePerArredo.txtAreaComp.Text = "50"
        ' 430 x 50 over 50 m2
        Assert.AreEqual(Format(430, "#,##0.00"), Forme.ValorePerArredo.Valoreqf.Text)
    End Sub

    <Test>
    Public Sub MaterialsDensityFollowsTheirRows()
        Righe("INSERT INTO tblMateriale (Materiale, CaricoIncSpecif) VALUES ('Legno', 20)")
        Righe("INSERT INTO tblMateriale (Materiale, CaricoIncSpecif) VALUES ('Carta', 10)")
        ProgettoCorrente(3)
        Forme.VisualizzaMateriali.Show()
        Forme.VisualizzaMateriali.Button3.PerformClick()
        Assert.AreEqual({"Seleziona il record da cancellare"}, Messaggi.ToArray())
        Forme.VisualizzaMateriali.Close()
        With Forme.ValorePerMateriale
            .Show()
            .txtAreaComp.Text = "25"
            ' Each pass picks a material, enters its quantity with both factors at 1, and adds the
            ' row with Button2.
            For Each Riga In {New With {.Indice = 0, .Qta = "100"}, New With {.Indice = 1, .Qta = "50"}}
                .ComboMat.SelectedIndex = -1
                .ComboMat.SelectedIndex = Riga.Indice
                .txtQta.Text = Riga.Qta
                .FattorePsi.Text = "1"
                .FattoreM.Text = "1"
                .Button2.PerformClick()
            Next
            ' (20 x 100 + 10 x 50) / 25
            Assert.AreEqual(Format(100, "#,##0.00"), .Valoreqf.Text)
        End With
        With Forme.VisualizzaMateriali
            .Show()
            .DataGridView1.CurrentCell = .DataGridView1.Item(0, 1)
            ' Removing grid row 1, the Carta row, leaves 20 x 100 / 25 = 80.
            .Button3.PerformClick()
        End With
        Assert.AreEqual(Format(80, "#,##0.00"), Forme.ValorePerMateriale.Valoreqf.Text)
    End Sub

    <Test>
    Public Sub MaterialTypedWithDecimalCommasCountsWithItsFactors()
        ProgettoCorrente(3)
        With Forme.ValorePerMateriale
            .Show()
            Immissioni.Enqueue("Carta")
            Immissioni.Enqueue("17,5")
            .cmdAggAttivitaAlDB.PerformClick()
            .txtAreaComp.Text = "10"
            .ComboMat.SelectedIndex = -1
            .ComboMat.SelectedIndex = 0
            .txtQta.Text = "100"
            ' The expected 119 reads all three comma values as decimals, 17.5, 0.85 and 0.8, as a
            ' culture with a decimal comma does.
            .FattorePsi.Text = "0,85"
            .FattoreM.Text = "0,8"
            .Button2.PerformClick()
            ' 17,5 MJ/kg x 100 kg x 0,85 x 0,8 = 1.190 MJ over 10 m2
            Assert.AreEqual(Format(119, "#,##0.00"), .Valoreqf.Text)
        End With
    End Sub

    <Test>
    Public Sub CatalogueValueThatIsNoNumberIsRefused()
        Forme.ValorePerArredo.Show()
        Immissioni.Enqueue("Sedia")
        Immissioni.Enqueue("abc")
        Forme.ValorePerArredo.cmdAggAttivitaAlDB.PerformClick()
        ' A value that is no number gets the same message as an empty field, and no catalogue row
        ' is written.
        Assert.AreEqual({"Errore: il campo Attività e/o il campo Valore nominale del carico d'incendio sono vuoti"}, Messaggi.ToArray())
        Assert.AreEqual(0, Righe("SELECT * FROM tblArredo").Rows.Count)
    End Sub

    <Test>
    Public Sub InputFormsRefuseAnEmptyField()
        ProgettoCorrente(3)
        Righe("INSERT INTO tblMateriale (Materiale, CaricoIncSpecif) VALUES ('Legno', 20)")
        With Forme.ValorePerMateriale
            .Show()
            .ComboMat.SelectedIndex = -1
            .ComboMat.SelectedIndex = 0
            ' Each refused step below adds exactly one message, in the order the assertion lists
            ' them, starting with the missing quantity.
            .Button2.PerformClick()
            .txtValorePerKg.Text = ""
            .txtQta.Text = "10"
            .Button2.PerformClick()
            .cmdAvanti.PerformClick()
        End With
        Forme.ValorePerArredo.Show()
        Forme.ValorePerArredo.cmdAvanti.PerformClick()
        Forme.ValorePerAttivita.Show()
        Forme.ValorePerAttivita.cmdAvanti.PerformClick()
        ' With FattUtilizzo at 0, FattoreRischio2 refuses to go on and asks for the risk class.
        FattUtilizzo = 0
        Forme.FattoreRischio2.Show()
        Forme.FattoreRischio2.cmdAvanti.PerformClick()
        Forme.ElementiStrutturaliLigneiEsposti.Show()
        Forme.ElementiStrutturaliLigneiEsposti.cmdAvanti.PerformClick()
        Assert.AreEqual({"Inserire la quantità dei materiali", "Inserire il valore del carico di incendio specifico del materiale", "Inserire il valore dell'Area", "Inserire il valore dell'Area", "Selezionare una tipologia in elenco", "Scegliere la classe di rischio", "Scegliere il tipo di legno e inserire la superficie esposta"}, Messaggi.ToArray())
        Assert.AreEqual(0, Righe("SELECT * FROM tblDettaglio").Rows.Count)
        Assert.IsFalse(Forme.FattoreRischio1.Visible Or Forme.FattoreProtezione.Visible Or Forme.TotaleFormula.Visible)
    End Sub

    <Test>
    Public Sub AreaGivesTheSizeFactorOfItsClass()
        Dim Fattori As New List(Of String)
        ' Areas on both sides of the bounds: 499 and 500 differ, 2499 still gets 1.4, and 10000
        ' the top factor 2.
        For Each Superficie In {499, 500, 2499, 10000}
            Area = Superficie
            Using Forma As New FattoreRischio1
                Forma.Show()
                Fattori.Add(Forma.txtdq1.Text)
            End Using
        Next
        Assert.AreEqual({1, 1.2, 1.4, 2}.Select(Function(Fattore) Format(Fattore, "#,##0.00")).ToArray(), Fattori.ToArray())
        ' Another class chosen by hand is stored with its own factor.
        ProgettoCorrente(1)
        Forme.FattoreRischio1.Show()
        ' RadioButton3 is the 1.000 to 2.500 class, chosen over the one computed from Area; the
        ' record gets its factor and its range text.
        Forme.FattoreRischio1.RadioButton3.Checked = True
        Forme.FattoreRischio1.cmdAvanti.PerformClick()
        Assert.AreEqual({1.4, "1.000  ≤  A  <  2.500"}, {Record!FattDim, Record!Superficie})
    End Sub

    <Test>
    Public Sub ProtectionFactorIsTheProductOfTheCheckedMeasuresAndIsStored()
        ProgettoCorrente(1)
        With Forme.FattoreProtezione
            .Show()
            .Check1.Checked = True
            .Check4.Checked = True
            ' Unchecked measures count as 1, so the product is 0.6 x 0.9 = 0.54; each factor goes
            ' to its own field and TotaleFormula opens next.
            .cmdAvanti.PerformClick()
        End With
        Assert.AreEqual(0.6 * 0.9, TotFattProt, 0.000001)
        Assert.AreEqual({0.6, 1.0, 1.0, 0.9}, {Record!FattProt1, Record!FattProt2, Record!FattProt3, Record!FattProt4})
        Assert.IsTrue(Forme.TotaleFormula.Visible)
    End Sub

    <Test>
    Public Sub TotalIsTheDensityTimesTheFactorsWithItsClass()
        ProgettoCorrente(1)
        DensCarInc = 300
        TotFattProt = 0.9
        FattDim = 1.2
        FattUtilizzo = 1
        Forme.TotaleFormula.Show()
        ' 300 x 0.9 x 1.2 x 1 = 324, up to 450: class 30
        Assert.AreEqual("qf,d = " & Format(324, "#,##0.00") & " MJ/mq   Classe 30", Forme.TotaleFormula.lblTotale.Text)
        Assert.AreEqual("30", Record!Classe)
        ' Hiding and showing again reruns CalcoloTotale: 3000 x 0.9 x 1.2 = 3240 is above 2400, so
        ' the record gets 240.
        Forme.TotaleFormula.Visible = False
        DensCarInc = 3000
        Forme.TotaleFormula.Visible = True
        Assert.AreEqual("240", Record!Classe)
    End Sub

    <Test>
    Public Sub TimberElementsAddTheirLoadToTheTotal()
        ProgettoCorrente(1)
        Area = 100
        DensCarInc = 400
        TotFattProt = 1
        FattDim = 1
        FattUtilizzo = 1
        Forme.TotaleFormula.Show()
        Clic(Forme.TotaleFormula.Label14)
        With Forme.ElementiStrutturaliLigneiEsposti
            .RadioButton1.Checked = True
            .txtSuperficieLegno.Text = "40"
            .cmdAvanti.PerformClick()
        End With
        ' 40 m2 x 0.7 mm/min x 30 min (class 30 of 400 MJ/mq) / 1000 = 0.84 m3 of wood, x 450 kg/m3 x 17.5 MJ/kg / 100 m2
        Assert.AreEqual(66.15, DensCarIncLegno, 0.001)
        ' The timber form stores the flag, the factor of the chosen wood and its surface, then
        ' brings TotaleFormula back with its Modifica button shown.
        Assert.AreEqual({"SI", 0.7, 40.0}, {Record!PresenzaLegno, Record!FattLigneo, Record!SuperficieLegno})
        Assert.IsTrue(Forme.TotaleFormula.Visible And Forme.TotaleFormula.Button2.Visible)
        ' 400 + 66.15 = 466.15 with all factors 1; it is above 450 and up to 600, so class 45.
        Assert.AreEqual("qf,d = " & Format(466.15, "#,##0.00") & " MJ/mq   Classe 45", Forme.TotaleFormula.lblTotale.Text)
    End Sub

End Class
