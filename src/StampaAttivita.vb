' Filters the bound activity report to one record as the viewer loads; the form's Load handler is
' empty.
Public Class StampaAttivita

    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        ' Keyed on the record id, not the detail id.
        CrystalReportAttivita.RecordSelectionFormula = "{qryRecordsDettaglio.tblRecords.idRecord} = " & IdRecordCorr

    End Sub

    Private Sub StampaAttivita_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
