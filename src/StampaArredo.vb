' Filters the bound furniture report to one detail when the viewer loads; the form Load and
' InitReport handlers are empty.
Public Class StampaArredo

    Private Sub StampaArredo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        ' An id of 5 yields a formula ending in idDettaglio} = 5.
        CrystalReportArredo.RecordSelectionFormula = "{qryRecordsDettaglio.tblDettaglio.idDettaglio} = " & IdDettaglioCorr


    End Sub

    Private Sub CrystalReportArredo_InitReport(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrystalReportArredo.InitReport

    End Sub
End Class
