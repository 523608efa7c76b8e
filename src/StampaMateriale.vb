' Filters the bound material report to one detail id by setting its selection formula when the
' viewer loads.
Public Class StampaMateriale

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        CrystalReportMateriale.RecordSelectionFormula = "{qryRecordsDettaglio.tblDettaglio.idDettaglio} = " & IdDettaglioCorr

    End Sub
End Class
