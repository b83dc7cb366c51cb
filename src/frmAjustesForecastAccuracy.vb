Imports System.Data.SqlClient
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.Office.Utils
Imports Newtonsoft.Json
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraSpreadsheet.Menu

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAjustesForecastAccuracy
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Windows Forms designer owns this partial class and rewrites these declarations when the
    ''' form is edited in the designer, so hand changes here may be lost. Declarations marked
    ''' WithEvents let methods elsewhere in the class attach with Handles clauses. Assigning a new
    ''' instance to such a field moves those handlers to the new object. The first six fields are
    ''' not WithEvents, so Handles clauses cannot target them.
    ''' </summary>
    Friend barManager1 As DevExpress.XtraBars.BarManager
    Friend bar3 As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' A BarManager docks bars into four BarDockControls: top, bottom, left and right. These
    ''' controls are the form's docking areas, so removing one leaves bars with nowhere to dock on
    ''' that edge.
    ''' </summary>
    Friend barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend barDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' A typed TableAdapter opens and closes its own connection around Fill and Update when that
    ''' connection is closed. Calling code does not need to manage the connection for single calls.
    ''' </summary>
    Friend WithEvents T_FORECAST_ACCURACY_METRICSTableAdapter As DS_T_FORECAST_ACCURACY_METRICSTableAdapters.T_FORECAST_ACCURACY_METRICSTableAdapter
    ''' <summary>
    ''' BarButtonItem raises ItemClick for a click from any bar or menu that holds a link to it. One
    ''' handler serves every placement of the item.
    ''' </summary>
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemSaveData As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A control shows tooltips through the ToolTipController assigned to it. One controller can
    ''' serve several controls, and its events let code choose tooltip content from where the
    ''' pointer is.
    ''' </summary>
    Friend WithEvents ToolTipControllerForecastAccuyacy As DevExpress.Utils.ToolTipController
    Friend WithEvents BarButtonItemCierreBranches As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A SpreadsheetCommandBarButtonItem runs a built-in spreadsheet command when clicked. The
    ''' spreadsheet refreshes the item's enabled and checked state from that command, so code should
    ''' not set these states by hand.
    ''' </summary>
    Friend WithEvents SpreadsheetCommandBarButtonItem1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem2 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem3 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' Each gallery drop-down item opens the CommandBarGalleryDropDown declared right after it.
    ''' Keep the numbered items and drop-downs in pairs when adding or removing them.
    ''' </summary>
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem2 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem3 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem4 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem5 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem6 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem7 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem8 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem9 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonItem4 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem5 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' The SpreadsheetBarController binds command bar items to one SpreadsheetControl. Command
    ''' items act on that control, and an item the controller does not hold has no spreadsheet to
    ''' act on.
    ''' </summary>
    Friend WithEvents SpreadsheetBarController1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController
    ''' <summary>
    ''' CommonBar is a ready-made spreadsheet toolbar. Its buttons get their spreadsheet through the
    ''' bar controller above, like the individual command items.
    ''' </summary>
    Friend WithEvents CommonBar1 As DevExpress.XtraSpreadsheet.UI.CommonBar
    Friend WithEvents SpreadsheetCommandBarButtonItem6 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem7 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem8 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem9 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem10 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem11 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem12 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem13 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem14 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' A SplitterControl resizes the control docked on the same edge just before it in docking
    ''' order. Changing dock order or the z-order of nearby controls changes which control the
    ''' splitter drags.
    ''' </summary>
    Friend WithEvents SplitterControl1 As DevExpress.XtraEditors.SplitterControl
    ''' <summary>
    ''' The formula bar shows and edits the active cell of the SpreadsheetControl it is linked to.
    ''' Edits typed here go straight into that cell's value or formula.
    ''' </summary>
    Friend WithEvents SpreadsheetFormulaBar1 As DevExpress.XtraSpreadsheet.SpreadsheetFormulaBar
    ''' <summary>
    ''' A GridColumn shows data only when its FieldName matches a field of the view's data source.
    ''' Renaming a column in the query or dataset leaves this column empty without raising an error.
    ''' </summary>
    Friend WithEvents colforecast_excepcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colforecast_excepcion_motivo As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' With default settings, EditValue holds the checked items' values joined into one string by
    ''' SeparatorChar. Code should read the checked values with GetCheckedValues rather than split
    ''' that string, because a value that contains the separator would split wrongly.
    ''' </summary>
    Friend WithEvents CheckedComboBoxEditItems As DevExpress.XtraEditors.CheckedComboBoxEdit
    ''' <summary>
    ''' Each BindingSource keeps its own current position, filter and sort. This one and
    ''' VITEMSFORECASTACCURACYBindingSource do not follow each other even when they are bound to the
    ''' same data.
    ''' </summary>
    Friend WithEvents VITEMSFORECASTACCURACYBindingSource1 As BindingSource

    ''' <summary>
    ''' An Integer field starts at 0 until something assigns it. Code reading it must not take 0 as
    ''' a loaded forecast.
    ''' </summary>
    Private forecastId As Integer

End Class
