''' <summary>
''' Checks that the program's forms read and write the database through the schema the tests build,
''' each test on a fresh database from NuovoDatabase and with ChiudiForme run afterwards. One test
''' seeds catalogue rows, drives ValorePerAttivita, FattoreRischio1 and ValorePerArredo by their
''' buttons and reads tblRecords and tblArredo back; the other fills the lookup tables and reads the
''' first item of each form's list.
''' </summary>
<TestFixture>
Public Class DatabaseTests

    <SetUp>
    Public Sub Prepara()
        NuovoDatabase()
    End Sub

    <TearDown>
    Public Sub Chiudi()
        ChiudiForme()
    End Sub

    <Test>
    Public Sub TheJetFormsOfTheProgramRunAgainstTheSchema()
        Righe("INSERT INTO tblRecords (NomeProgetto, TipoCalcolo) VALUES ('Uffici', 1)")
        Righe("INSERT INTO tblAttivita (Attivita, ValoreNomCarInc) VALUES ('Uffici', 400)")
        Righe("INSERT INTO tblArredo (Arredo, ValorePerPezzo) VALUES ('Sedia', 5)")
        IdRecordCorr = 1
        NomeProgetto = "Uffici"
        OperazioneDatiAttivita = ""
        ' INSERT INTO qryRecordsDettaglio(tblRecordsDettaglio.idRecord, ...), then UPDATE qryRecordsDettaglio
        With Forme.ValorePerAttivita
            .Show()
            .ComboAttivita.SelectedIndex = -1
            ' Going through -1 first makes the choice of item 0 a real change, so
            ' SelectedIndexChanged fires and the 'Uffici' values load even if showing the form had
            ' already selected that item.
            .ComboAttivita.SelectedIndex = 0
            .txtAreaComp.Text = "700"
            .cmdAvanti.PerformClick()
            .Visible = True
            .txtAreaComp.Text = "800"
            .cmdAvanti.PerformClick()
        End With
        ' UPDATE qryRecordsDettaglio ... WHERE tblRecordsDettaglio.idRecord = @e
        Forme.FattoreRischio1.Visible = True
        Forme.FattoreRischio1.cmdAvanti.PerformClick()
        Dim Record = Righe("SELECT * FROM tblRecords").Rows(0)
        ' Area 800 is the second entry, so the second Avanti overwrote the first; DensCarInc 400
        ' is the 'Uffici' catalogue value, and 800 falls in the band 500 ≤ A < 1.000.
        Assert.AreEqual({800.0, 400.0, 1.2, "500  ≤  A  <  1.000"}, {Record!Area, Record!DensCarInc, Record!FattDim, Record!Superficie})
        ' Delete(t.c)FROM(t)WHERE(t.c)=
        Forme.ValorePerArredo.Show()
        Forme.ValorePerArredo.ComboArredo.SelectedIndex = 0
        Forme.ValorePerArredo.Command3.PerformClick()
        Assert.AreEqual(0, Righe("SELECT * FROM tblArredo").Rows.Count)
        ' Any message beginning with "Errore" recorded during the whole run fails the test.
        Assert.That(Messaggi, Has.None.StartsWith("Errore"))
    End Sub

    <Test>
    Public Sub TheListsOfTheFormsAreFilledFromTheDatabase()
        Righe("INSERT INTO tblProfessionisti (NomeProfessionista) VALUES ('Rossi')")
        Righe("INSERT INTO tblCitta (Citta) VALUES ('Roma')")
        Righe("INSERT INTO tblRagioneSociale (RagioneSociale) VALUES ('Alfa srl')")
        Righe("INSERT INTO tblMateriale (Materiale, CaricoIncSpecif) VALUES ('Legno', 18)")
        Righe("INSERT INTO tblMaterialeInDeposito (MaterialeInDeposito, ValorePerM3) VALUES ('Carta', 100)")
        Forme.NuovoProgetto.Show()
        Forme.ValorePerArredo.Show()
        Forme.ValorePerMateriale.Show()
        Dim Elenchi = {Forme.NuovoProgetto.ComboProfessionista, Forme.NuovoProgetto.ComboCitta, Forme.NuovoProgetto.ComboAnagrafica, Forme.ValorePerMateriale.ComboMat, Forme.ValorePerArredo.ComboMatDep}
        ' GetItemText gives the shown text of item 0 whether the list holds strings or bound rows.
        Assert.AreEqual({"Rossi", "Roma", "Alfa srl", "Legno", "Carta"}, Elenchi.Select(Function(Elenco) Elenco.GetItemText(Elenco.Items(0))).ToArray())
    End Sub

End Class
