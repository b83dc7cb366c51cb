' Report class of rpt_IncentivoPreviewResumenModeloNORREFEN_MDOxColaborador.rpt, in the shape Crystal generates for a report of the project.
Public Class rpt_IncentivoPreviewResumenModeloNORREFEN_MDOxColaborador
    Inherits Global.CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "rpt_IncentivoPreviewResumenModeloNORREFEN_MDOxColaborador.rpt"
        End Get
        Set(ByVal value As String)
            'Do nothing
        End Set
    End Property
End Class
