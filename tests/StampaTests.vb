' Checks the print previews that TotaleFormula opens for each calculation type, the pages they
' print and the record selection formulas of the reports that Progressiv_bar.ApriReport opens.
' Setup fixes the factors so that every preview total is 324. Pagine runs a preview's
' PrintDocument page by page without a printer, and its count shows whether rows spill onto
' further pages. ProgettoCorrente gives each test a current project of the chosen type, with
' detail rows whose @id fills idRecord.
Imports System.Drawing.Printing

<TestFixture>
Public Class StampaTests

    <SetUp>
    Public Sub Prepara()
        NuovoDatabase()
        DensCarInc = 300
        ' The wood density is zeroed so that the expected total is just the product of the other
        ' four factors.
        DensCarIncLegno = 0
        TotFattProt = 0.9
        FattDim = 1.2
        FattUtilizzo = 1
    End Sub

    <TearDown>
    Public Sub Chiudi()
        ChiudiForme()
    End Sub

    ' The pages that a preview's document draws, each on an image, as PrintDocument.Print does
    ' (which wants an installed printer, and there is none here).
    Private Function Pagine(ByVal Documento As PrintDocument) As Integer
        ' OnBeginPrint and OnPrintPage are protected, so reflection calls them; they raise
        ' BeginPrint and PrintPage, which the preview handles.
        Dim Chiama = Sub(Metodo As String, Argomento As EventArgs) GetType(PrintDocument).GetMethod(Metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Documento, {Argomento})
        Chiama("OnBeginPrint", New PrintEventArgs)
        Dim Numero As Integer
        Dim Pagina As PrintPageEventArgs
        Do
            Numero += 1
            ' Print units are hundredths of an inch, so the 850 by 1100 bitmap is an 8.5 by 11
            ' inch page, and the 650 by 900 margin bounds leave one inch on every side.
            Pagina = New PrintPageEventArgs(Drawing.Graphics.FromImage(New Drawing.Bitmap(850, 1100)), New Drawing.Rectangle(100, 100, 650, 900), New Drawing.Rectangle(0, 0, 850, 1100), New PageSettings)
            Chiama("OnPrintPage", Pagina)
        Loop While Pagina.HasMorePages
        Return Numero
    End Function

    <Test>
    Public Sub ActivityPreviewShowsTheTotalAndOpensItsReport()
        ProgettoCorrente(1)
        TipologiaAttivita = "Uffici"
        Forme.TotaleFormula.Show()
        ' Button1 opens the preview of the current type: 1 leads to AnteprimaStampaAttivita, 2 to
        ' AnteprimaStampaArredoMerci, 3 to AnteprimaStampaMateriali.
        Forme.TotaleFormula.Button1.PerformClick()
        With Forme.AnteprimaStampaAttivita
            Assert.IsTrue(.Visible)
            ' 300 x 0.9 x 1.2 x 1
            Assert.AreEqual({"Uffici", Format(324, "#,##0.00")}, {.lblTipologia.Text, .txtTotFormula.Text})
        End With
        Forme.Progressiv_bar.ApriReport()
        Assert.IsTrue(Forme.StampaAttivita.Visible)
        ' The activity report is narrowed to the current project through its record id.
        Assert.AreEqual("{qryRecordsDettaglio.tblRecords.idRecord} = " & IdRecordCorr, Forme.StampaAttivita.CrystalReportAttivita.RecordSelectionFormula)
    End Sub

    <Test>
    Public Sub FurnishingsPreviewShowsTheRowsAndPrintsThem()
        ' One furnishing row and one goods row, both tied to the current project.
        ProgettoCorrente(2, "(idRecord, Arredo, ValorePerPezzo, QtaArredo) VALUES (@id, 'Scrivania', 10, 5)",
                        "(idRecord, MaterialeInDeposito, ValorePerM3, QtaMerce, Imballo) VALUES (@id, 'Carta', 100, 2, 1.1)")
        Forme.TotaleFormula.Show()
        Forme.TotaleFormula.Button1.PerformClick()
        With Forme.AnteprimaStampaArredoMerci
            Assert.IsTrue(.Visible)
            Assert.AreEqual({1, 1}, {.dtsArredo.Tables(0).Rows.Count, .dtsMerce.Tables(0).Rows.Count})
            Assert.AreEqual(Format(324, "#,##0.00"), .txtTotFormula.Text)
            ' Two short rows fit on a single page.
            Assert.AreEqual(1, Pagine(.PrintDocument1))
        End With
        Forme.StampaReport.Show()
        Assert.AreEqual(1, Forme.StampaReport.dtsArredo.Tables(0).Rows.Count)
        ' The lowest detail id is used as the current detail for the furnishing report.
        IdDettaglioCorr = Righe("SELECT MIN(idDettaglio) FROM tblDettaglio").Rows(0)(0)
        Forme.Progressiv_bar.ApriReport()
        ' The furnishing report filters by detail id, while its detail report below filters by
        ' project id.
        Assert.AreEqual("{qryRecordsDettaglio.tblDettaglio.idDettaglio} = " & IdDettaglioCorr, Forme.StampaArredo.CrystalReportArredo.RecordSelectionFormula)
        Assert.AreEqual("{qryRecordsDettaglio.tblRecords.idRecord} = " & IdRecordCorr, Forme.StampaDettaglioArredo.CrystalReportDettaglioArredo1.RecordSelectionFormula)
    End Sub

    <Test>
    Public Sub MaterialsPreviewShowsTheRowsAndPrintsThemOnAsManyPagesAsTheyNeed()
        ProgettoCorrente(3, Enumerable.Range(1, 40).Select(Function(N) "(idRecord, Materiale, ValorePerKg, QtaMat, FattorePsi, FattoreM) VALUES (@id, 'Legno " & N & "', 18, 10, 1, 1)").ToArray())
        Forme.TotaleFormula.Show()
        Forme.TotaleFormula.Button1.PerformClick()
        With Forme.AnteprimaStampaMateriali
            Assert.IsTrue(.Visible)
            Assert.AreEqual(40, .dtsMateriale.Tables(0).Rows.Count)
            Assert.AreEqual(Format(324, "#,##0.00"), .txtTotFormula.Text)
            ' 38 rows a page
            Assert.AreEqual(2, Pagine(.PrintDocument1))
        End With
        ' A value set directly goes into the formula as it is.
        IdDettaglioCorr = 3
        Forme.Progressiv_bar.ApriReport()
        Assert.AreEqual("{qryRecordsDettaglio.tblDettaglio.idDettaglio} = 3", Forme.StampaMateriale.CrystalReportMateriale.RecordSelectionFormula)
    End Sub

End Class
