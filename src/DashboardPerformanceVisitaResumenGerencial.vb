' Report class of DashboardPerformanceVisitaResumenGerencial.rpt, in the shape Crystal generates for a report of the project.
Public Class DashboardPerformanceVisitaResumenGerencial
    Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "DashboardPerformanceVisitaResumenGerencial.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class
