' The program's reports, shown by the Stampa* forms in the report viewer (a stand-in here).
Public Class CrystalReportArredo
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class CrystalReportAttivita
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class CrystalReportDettaglioArredo
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class

Public Class CrystalReportMateriale
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
