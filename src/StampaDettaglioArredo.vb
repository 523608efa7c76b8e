' Filters the detail sheet report to one record, setting its selection formula in the form's own
' Load handler rather than the viewer's.
Public Class StampaDettaglioArredo

    Private Sub StampaDettaglioArredo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CrystalReportDettaglioArredo1.RecordSelectionFormula = "{qryRecordsDettaglio.tblRecords.idRecord} = " & IdRecordCorr

    End Sub
End Class
