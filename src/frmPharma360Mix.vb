Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraPivotGrid.Wizards ' Para el uso de wizard de PivotGridControl
Imports DevExpress.XtraPivotGrid.Chart
Imports DevExpress.XtraPrinting.Localization
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.ComponentModel
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPharma360Mix
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

#Region "Invocar_Data_detalle_factura"
#End Region

    ''' <summary>
    ''' Declares, as Friend WithEvents members, the pivot-grid fields the form works with, plus one
    ''' split container and one tooltip controller. By name, the fields fall into four sets:
    ''' sell-out values, sell-in units, sell-out units, and lab/market units, each pairing ant and
    ''' act members with Calc_-prefixed ones. Because they are WithEvents, any Handles clause on a
    ''' member is attached when that field is assigned and moves to the new object if the field is
    ''' reassigned. Until assigned, every field is Nothing.
    ''' </summary>
    Friend WithEvents fieldP360MIX_SELLOUT_plan_ant_valores As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLOUT_venta_ant_valores As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_SELLOUT_Cump_ant_valores As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLOUT_plan_act_valores As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLOUT_venta_act_valores As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_SELLOUT_Cump_act_valores As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_SELLOUT_crecimiento_valores As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' The only container among these members. Declaration order has no runtime effect, so its
    ''' position between the pivot fields means nothing.
    ''' </summary>
    Friend WithEvents SplitContainerControlP360MIX As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' Sell-in starts here with units only. No sell-in values member is declared, so code expecting
    ''' a sell-in values twin of a sell-out field will find none.
    ''' </summary>
    Friend WithEvents fieldP360MIX_SELLIN_plan_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLIN_venta_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLIN_venta_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLIN_plan_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLOUT_plan_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLOUT_venta_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_SELLOUT_Cump_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_SELLOUT_plan_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' The lab and mdo members each come in an ant/act pair, with five Calc_ members for this set
    ''' on the following lines.
    ''' </summary>
    Friend WithEvents fieldP360MIX_VTA_lab_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_VTA_lab_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_VTA_mdo_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldP360MIX_VTA_mdo_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_VTA_CrecLab_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_VTA_CrecMdo_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_VTA_MS_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_VTA_MS_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_VTA_IE_unidades As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' These three Calc_ sell-in members sit apart from the sell-in fields they are named after,
    ''' just before the last sell-out unit members.
    ''' </summary>
    Friend WithEvents Calc_fieldP360MIX_SELLIN_Cump_ant_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_SELLIN_Cump_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_SELLIN_crecimiento_unidades As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' This act sell-out units field is declared after the sell-in Calc_ members, away from its
    ''' sell-out siblings; renaming or moving it changes nothing as long as every reference is
    ''' updated.
    ''' </summary>
    Friend WithEvents fieldP360MIX_SELLOUT_venta_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_SELLOUT_Cump_act_unidades As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents Calc_fieldP360MIX_SELLOUT_crecimiento_unidades As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' A single ToolTipController can serve several controls, each pointing at it through its
    ''' ToolTipController property, so its settings and handlers affect all of them.
    ''' </summary>
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController

    ''' <summary>
    ''' Declared with Dim at class level, this field is Private and not WithEvents, so no Handles
    ''' clause can bind to it. It is created with the form, before Load and the first Resize use
    ''' it.
    ''' </summary>
    Dim oRedimensionarP360 As New RedimensionarP360
End Class
