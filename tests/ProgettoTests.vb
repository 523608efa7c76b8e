''' <summary>
''' Drives the project life cycle through the forms and checks tblRecords and the lookup tables
''' behind them. A project is either stored directly by ProgettoSalvato or typed in through
''' DensitaCarico and NuovoProgetto by NuovoProgettoScritto. Tests then load, delete and rename it
''' through CaricaProgetto and Rinomina_Progetto. Each test starts on a fresh database with Progetto
''' at "nuovo"; loading is expected to switch it to "caricato". Risposta is set where a test needs a
''' yes or no answer to a confirmation.
''' </summary>
<TestFixture>
Public Class ProgettoTests

    <SetUp>
    Public Sub Prepara()
        NuovoDatabase()
        Progetto = "nuovo"
    End Sub

    <TearDown>
    Public Sub Chiudi()
        ChiudiForme()
    End Sub

    Private Sub ProgettoSalvato(ByVal Nome As String)
        ' The ? placeholder takes Nome; the fixed values are the ones later tests expect back:
        ' DensCarInc 480, Frattile 1.2, Area 120, TipoCalcolo 1, PresenzaLegno 'SI'.
        Righe("INSERT INTO tblRecords (NomeProgetto, Professionista, Citta, Anagrafica, TipoCalcolo, TipologiaAttivita, DensCarInc, Frattile, Area, FattUtilizzo, FattProt3, FattLigneo, PresenzaLegno) VALUES (?, 'Rossi', 'Roma', 'Alfa srl', 1, 'Uffici', 480, 1.2, 120, 1.2, 0.9, 0.7, 'SI')", Nome)
    End Sub

    ' A new project of the calculation that Scelta chooses on DensitaCarico, typed into NuovoProgetto
    ' box by box, with Avanti.
    Private Sub NuovoProgettoScritto(ByVal Scelta As RadioButton, ByVal Nome As String)
        Forme.DensitaCarico.Show()
        ' The checked option on DensitaCarico picks the calculation type: RadioButton1 leads to
        ' ValorePerAttivita, RadioButton3 to ValorePerMateriale with TipoCalcolo 3.
        Scelta.Checked = True
        Forme.DensitaCarico.cmdNuovo.PerformClick()
        With Forme.NuovoProgetto
            ' Moving ActiveControl to each box before filling it repeats the focus changes of
            ' typing, so handlers tied to entering or leaving a box run as they would for a user.
            .ActiveControl = .txtNomeProgetto
            .txtNomeProgetto.Text = Nome
            .ActiveControl = .ComboProfessionista
            .ComboProfessionista.Text = "Rossi"
            .ActiveControl = .ComboCitta
            .ComboCitta.Text = "Roma"
            .ActiveControl = .ComboAnagrafica
            .ComboAnagrafica.Text = "Alfa srl"
            ' Focusing the button makes the last combo lose focus before the click.
            .ActiveControl = .Button1
            .Button1.PerformClick()
        End With
    End Sub

    <Test>
    Public Sub NewProjectIsStoredWithItsLookupsAndOpensItsInputForm()
        NuovoProgettoScritto(Forme.DensitaCarico.RadioButton3, "Magazzino")
        Dim Record = Righe("SELECT * FROM tblRecords WHERE NomeProgetto = 'Magazzino' ORDER BY idRecord").Rows(0)
        Assert.AreEqual({"Rossi", "Roma", "Alfa srl", "3"}, {Record!Professionista, Record!Citta, Record!Anagrafica, Record!TipoCalcolo.ToString()})
        ' One row each shows that typed values not yet in the lookup tables are added, and added
        ' once.
        Assert.AreEqual(1, Righe("SELECT * FROM tblProfessionisti WHERE NomeProfessionista = 'Rossi'").Rows.Count)
        Assert.AreEqual(1, Righe("SELECT * FROM tblCitta WHERE Citta = 'Roma'").Rows.Count)
        Assert.AreEqual(1, Righe("SELECT * FROM tblRagioneSociale WHERE RagioneSociale = 'Alfa srl'").Rows.Count)
        Assert.IsTrue(Forme.ValorePerMateriale.Visible)
    End Sub

    <Test>
    Public Sub NewActivityProjectLeavesOneRecordThatLoadsBack()
        ' The catalogue row gives ComboAttivita an item 0 to select.
        Righe("INSERT INTO tblAttivita (Attivita, ValoreNomCarInc, Frattile80) VALUES ('Uffici', 400, 1)")
        NuovoProgettoScritto(Forme.DensitaCarico.RadioButton1, "Capannone Alfa")
        With Forme.ValorePerAttivita
            .ComboAttivita.SelectedIndex = -1
            .ComboAttivita.SelectedIndex = 0
            .txtAreaComp.Text = "600"
            .cmdAvanti.PerformClick()
        End With
        ' The record made by NuovoProgetto is the one Avanti fills; a second row here would mean
        ' Avanti inserted instead.
        Assert.AreEqual(1, Righe("SELECT * FROM tblRecords").Rows.Count)
        ' Closing the forms in mid-test makes the load below start from new instances, so the
        ' values can only come from the database.
        ChiudiForme()
        Forme.CaricaProgetto.Show()
        Forme.CaricaProgetto.DataGridView1.CurrentCell = Forme.CaricaProgetto.DataGridView1.Item(0, 0)
        Forme.CaricaProgetto.Button1.PerformClick()
        Assert.AreEqual({"Uffici", "600"}, {Forme.ValorePerAttivita.ComboAttivita.Text, Forme.ValorePerAttivita.txtAreaComp.Text})
    End Sub

    <Test>
    Public Sub NewProjectWithoutANameIsRefused()
        ' TipoCalcolo is set directly because DensitaCarico, which would set it, is skipped.
        TipoCalcolo = 1
        Forme.NuovoProgetto.Show()
        Forme.NuovoProgetto.ComboProfessionista.Text = "Rossi"
        Forme.NuovoProgetto.Button1.PerformClick()
        ' Exactly one message shows the name check stops the click before any other check or save.
        Assert.AreEqual({"Inserire il nome del progetto"}, Messaggi.ToArray())
        Assert.IsTrue(Forme.NuovoProgetto.Visible)
        Assert.IsFalse(Forme.ValorePerAttivita.Visible)
    End Sub

    <Test>
    Public Sub StoredProjectLoadsIntoItsInputAndFactorForms()
        Righe("INSERT INTO tblAttivita (Attivita, ValoreNomCarInc, Frattile80) VALUES ('Uffici', 400, 1)")
        ProgettoSalvato("Uffici Via Roma")
        Forme.CaricaProgetto.Show()
        Forme.CaricaProgetto.DataGridView1.CurrentCell = Forme.CaricaProgetto.DataGridView1.Item(0, 0)
        Forme.CaricaProgetto.Button1.PerformClick()
        Assert.AreEqual("caricato", Progetto)
        Assert.IsTrue(Forme.ValorePerAttivita.Visible)
        With Forme.ValorePerAttivita
            ' The stored fractile 1,2, not the catalogue's 1: 400 x 1,2
            Assert.AreEqual({"Uffici", "120", "1,2", Format(480, "#,##0.00")}, {.ComboAttivita.Text, .txtAreaComp.Text, .txtFrattile.Text, .Valoreqf.Text})
        End With
        ' These controls are checked from the factors stored by ProgettoSalvato, not from form
        ' defaults.
        Assert.IsTrue(Forme.FattoreProtezione.Check3.Checked)
        Assert.IsFalse(Forme.FattoreProtezione.Check4.Checked)
        Assert.IsTrue(Forme.FattoreRischio2.RadioButton3.Checked)
        Assert.IsTrue(Forme.ElementiStrutturaliLigneiEsposti.RadioButton1.Checked)
        Assert.AreEqual("Modifica il contributo di elementi strutturali lignei", Forme.TotaleFormula.Label14.Text)
        ' Avanti on the loaded project writes its values back unchanged: 480 and 1.2, not 400 and
        ' the catalogue's 1.
        Forme.ValorePerAttivita.cmdAvanti.PerformClick()
        Dim Record = Righe("SELECT * FROM tblRecords").Rows(0)
        Assert.AreEqual({480.0, 1.2}, {Record!DensCarInc, Record!Frattile})
    End Sub

    <Test>
    Public Sub ProjectIsDeletedAfterConfirmation()
        ProgettoSalvato("Primo")
        ProgettoSalvato("Secondo")
        Forme.CaricaProgetto.Show()
        ' Item(0, 1) is column 0 of the second grid row, the project "Secondo".
        Forme.CaricaProgetto.DataGridView1.CurrentCell = Forme.CaricaProgetto.DataGridView1.Item(0, 1)
        ' With No the confirmation declines, so both rows must remain.
        Risposta = DialogResult.No
        Forme.CaricaProgetto.Button2.PerformClick()
        Assert.AreEqual(2, Righe("SELECT * FROM tblRecords").Rows.Count)
        Risposta = DialogResult.Yes
        Forme.CaricaProgetto.Button2.PerformClick()
        Assert.AreEqual({"Primo"}, Righe("SELECT NomeProgetto FROM tblRecords").Rows.Cast(Of DataRow).Select(Function(Riga) Riga(0)).ToArray())
        ' The grid is refreshed after the delete; the new-row placeholder is not counted.
        Assert.AreEqual(1, Forme.CaricaProgetto.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(Riga) Not Riga.IsNewRow))
        ' An empty list has nothing to delete or load.
        Forme.CaricaProgetto.Button2.PerformClick()
        Forme.CaricaProgetto.Button2.PerformClick()
        Forme.CaricaProgetto.Button1.PerformClick()
        Assert.AreEqual("Seleziona il record da cancellare", Messaggi.Last())
        Assert.IsTrue(Forme.CaricaProgetto.Visible)
    End Sub

    <Test>
    Public Sub ProjectIsRenamedWithItsNewLookups()
        ProgettoSalvato("Vecchio nome")
        ' Rinomina_Progetto works on the record whose id is in IdRecordCorr.
        IdRecordCorr = Righe("SELECT idRecord FROM tblRecords").Rows(0)(0)
        ' The TipoCalcolo in force at saving time is written with the new name, so the record
        ' reads "2" afterwards.
        TipoCalcolo = 2
        ' CaricaProgetto is open so that its grid's refresh after the rename can be checked at the
        ' end.
        Forme.CaricaProgetto.Show()
        With Forme.Rinomina_Progetto
            .Show()
            .txtNomeProgetto.Text = "Nuovo nome"
            .ComboProfessionista.Text = "Bianchi"
            .ComboCitta.Text = "Milano"
            .ComboAnagrafica.Text = "Beta spa"
            .Button1.PerformClick()
        End With
        Dim Record = Righe("SELECT * FROM tblRecords").Rows(0)
        Assert.AreEqual({"Nuovo nome", "Bianchi", "Milano", "Beta spa", "2"}, {Record!NomeProgetto, Record!Professionista, Record!Citta, Record!Anagrafica, Record!TipoCalcolo.ToString()})
        Assert.AreEqual(1, Righe("SELECT * FROM tblProfessionisti WHERE NomeProfessionista = 'Bianchi'").Rows.Count)
        Assert.IsTrue(Forme.DensitaCarico.Visible)
        ' Item(1, 0) is column 1 of the first row, where the grid shows the project name.
        Assert.AreEqual("Nuovo nome", Forme.CaricaProgetto.DataGridView1.Item(1, 0).Value)
    End Sub

    <Test>
    Public Sub RenameWritesNoValueThatTheUserDeclined()
        ProgettoSalvato("Progetto")
        IdRecordCorr = Righe("SELECT idRecord FROM tblRecords").Rows(0)(0)
        ' No declines adding the unknown professional to the list.
        Risposta = DialogResult.No
        With Forme.Rinomina_Progetto
            .Show()
            .ComboProfessionista.Text = "Dott. Rifiutato"
            .ComboCitta.Text = "Milano"
            .ComboAnagrafica.Text = "Beta spa"
            .Button1.PerformClick()
            Assert.IsTrue(.Visible)
        End With
        Assert.AreEqual("Selezionare un professionista dall'elenco o aggiungerne uno nuovo", Messaggi.Last())
        ' The refused rename leaves the record untouched and adds nothing to tblProfessionisti.
        Assert.AreEqual("Rossi", Righe("SELECT Professionista FROM tblRecords").Rows(0)(0))
        Assert.AreEqual(0, Righe("SELECT * FROM tblProfessionisti").Rows.Count)
    End Sub

End Class
