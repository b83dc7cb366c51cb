' Declares the designer side of a DevExpress form: editor, tooltip and printing components,
' strings for a report title and message plus a year and month, and a resizing helper. The
' constructor builds the controls, and Dispose releases the component container before the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPesosPorcentualesRubrosModeloComisionesFFVV
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DefaultToolTipController1 As DevExpress.Utils.DefaultToolTipController
    Friend WithEvents btnImprimeInformacionPesosComisiones As DevExpress.XtraEditors.CheckButton
    ''' <summary>
    ''' The printing system and printable link work as a pair: the link renders a component into the
    ''' printing system's document.
    ''' </summary>
    Friend WithEvents prn_ImpresionInformes As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents PrintableComponentLinkPivotGridControlPesosRubrosModeloComisiones As DevExpress.XtraPrinting.PrintableComponentLink

    Private v_MensajeReporte As String
    Private v_TituloReporte As String

    ''' <summary>
    ''' Year and month start as empty strings rather than Nothing, so string operations on them
    ''' before assignment do not fail.
    ''' </summary>
    Private v_anioPesosComisionesSegmentosxColaborador As String = String.Empty
    Private v_mesPesosComisionesSegmentosxColaborador As String = String.Empty

    ''' <summary>
    ''' Created along with the form, so each form instance has its own resizing helper.
    ''' </summary>
    Private oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container can be Nothing, and disposing is False when called from a finalizer,
            ' where managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally, so the base form still releases its resources even if disposing the
            ' container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
