' Plain stand-in for the Crystal Reports viewer, a report renderer that is not rebuilt here.
' It lets the program's report forms open: the viewer is an empty panel that holds its report
' source, and the report base class keeps its record selection formula. Nothing is rendered.

Namespace Global.CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None
        GroupTree
        ParameterPanel
    End Enum

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Panel

        Public Property ReportSource As Object
        Public Property ActiveViewIndex As Integer
        Public Property ToolPanelView As ToolPanelViewType
        Public Event Load As EventHandler

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            RaiseEvent Load(Me, EventArgs.Empty)
            If TypeOf ReportSource Is CrystalDecisions.CrystalReports.Engine.ReportClass Then ReportSource.Load()
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Inherits System.ComponentModel.Component

        Public Event InitReport As EventHandler
        Public Property RecordSelectionFormula As String

        ' The viewer loads the report when it is shown.
        Public Sub Load()
            RaiseEvent InitReport(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
