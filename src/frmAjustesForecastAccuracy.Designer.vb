Partial Class frmAjustesForecastAccuracy
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EditorButtonImageOptions14 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SpreadsheetCommandGalleryItemGroup1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem1 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem2 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem3 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup2 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem4 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem5 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem6 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem7 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup3 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem8 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem9 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem10 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem11 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup4 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem12 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem13 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem14 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup5 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem17 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem18 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem19 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup6 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem20 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem21 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem22 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem23 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem24 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem25 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup7 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem26 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup8 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem27 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem28 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup9 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem29 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem30 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup10 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem31 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem32 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup11 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem33 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem34 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem35 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup12 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem36 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem37 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem38 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup13 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem39 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem40 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem41 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup14 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem42 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem43 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem44 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem45 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem46 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem47 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem48 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem49 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem50 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup17 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem51 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem52 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem53 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup18 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem54 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem55 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem56 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem57 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem58 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup19 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem59 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem60 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup20 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem61 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem62 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup21 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem63 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup22 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem64 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup23 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem65 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup24 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem66 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup25 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem67 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup26 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem68 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem69 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem70 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem71 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItemGroup27 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItemGroup()
        Dim SpreadsheetCommandGalleryItem72 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem73 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim SpreadsheetCommandGalleryItem74 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandGalleryItem()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleIconSet1 As DevExpress.XtraEditors.FormatConditionRuleIconSet = New DevExpress.XtraEditors.FormatConditionRuleIconSet()
        Dim FormatConditionIconSet1 As DevExpress.XtraEditors.FormatConditionIconSet = New DevExpress.XtraEditors.FormatConditionIconSet()
        Dim FormatConditionIconSetIcon9 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon10 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon11 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon12 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim FormatConditionIconSetIcon13 As DevExpress.XtraEditors.FormatConditionIconSetIcon = New DevExpress.XtraEditors.FormatConditionIconSetIcon()
        Dim GridFormatRule3 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridFormatRule4 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel1 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim SplineSeriesView1 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel2 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim SplineSeriesView2 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel3 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim SplineSeriesView3 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesLabel4 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel()
        Dim SplineSeriesView4 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView()
        Dim XYSeriesUnwindAnimation1 As DevExpress.XtraCharts.XYSeriesUnwindAnimation = New DevExpress.XtraCharts.XYSeriesUnwindAnimation()
        Dim QuinticEasingFunction1 As DevExpress.XtraCharts.QuinticEasingFunction = New DevExpress.XtraCharts.QuinticEasingFunction()
        Dim XYMarkerWidenAnimation1 As DevExpress.XtraCharts.XYMarkerWidenAnimation = New DevExpress.XtraCharts.XYMarkerWidenAnimation()
        Dim SideBySideBarSeriesView1 As DevExpress.XtraCharts.SideBySideBarSeriesView = New DevExpress.XtraCharts.SideBySideBarSeriesView()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAjustesForecastAccuracy))
        Me.colforecast_accuracy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colunidades_forecast_ajustado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.barManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.bar3 = New DevExpress.XtraBars.Bar()
        Me.CommonBar1 = New DevExpress.XtraSpreadsheet.UI.CommonBar()
        Me.SpreadsheetControlForecastAccuracyAjustes = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.SpreadsheetCommandBarButtonItem6 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem7 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem8 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem9 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem10 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem11 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem12 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem13 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem14 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem15 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem16 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.SpreadsheetCommandBarButtonItem1 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem2 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem3 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem1 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem2 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem3 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem4 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem5 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem6 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem7 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem8 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem9 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem()
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.SpreadsheetCommandBarButtonItem4 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.SpreadsheetCommandBarButtonItem5 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem()
        Me.FluentDesignFormContainer1 = New DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormContainer()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.XtraTabControlForecastAccuraccy = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitterControl1 = New DevExpress.XtraEditors.SplitterControl()
        Me.SpreadsheetFormulaBar1 = New DevExpress.XtraSpreadsheet.SpreadsheetFormulaBar()
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoDB = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlForecastAccuracy = New DevExpress.XtraGrid.GridControl()
        Me.TFORECASTACCURACYMETRICSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_T_FORECAST_ACCURACY_METRICS = New Pharma360.DS_T_FORECAST_ACCURACY_METRICS()
        Me.GridViewForecastAccuracy = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colfecha_ordFormatoConMes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemDateEditFecha = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.colforecast_id1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colitem_id1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckedComboBoxEditItems = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        Me.VITEMSFORECASTACCURACYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_ITEMS_FORECAST_ACCURACY = New Pharma360.DS_V_ITEMS_FORECAST_ACCURACY()
        Me.colunidades_sellin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunidades_auditoria_ventas = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunidades_forecast_p360 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colporcentaje_diferencial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colforecast_accuracy_valoracion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldecil = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colusuario = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colforecast_cambiado = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colforecast_excepcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colforecast_excepcion_motivo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarButtonItemRefreshData = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.BarButtonItemDashboardForecastAccuracy = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemSaveData = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemCierreBranches = New DevExpress.XtraBars.BarButtonItem()
        Me.ForecastAccuracy = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemImageEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageEdit()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ToolTipControllerForecastAccuyacy = New DevExpress.Utils.ToolTipController(Me.components)
        Me.XtraTabPageSubTabAnaliticaForecastAccuracy = New DevExpress.XtraTab.XtraTabPage()
        Me.ChartControlForecastAccuracy = New DevExpress.XtraCharts.ChartControl()
        Me.VFORECASTACCURACYMETRICSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_V_FORECAST_ACCURACY_METRICS = New Pharma360.DS_V_FORECAST_ACCURACY_METRICS()
        Me.PictureEditLogoEmpresaImplementacion = New DevExpress.XtraEditors.PictureEdit()
        Me.AccordionControlForecastAccuracy = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElementLineasNegocio = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlSeparator1 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.AccordionControlElement3 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.V_FORECAST_ACCURACY_METRICSTableAdapter = New Pharma360.DS_V_FORECAST_ACCURACY_METRICSTableAdapters.V_FORECAST_ACCURACY_METRICSTableAdapter()
        Me.AccordionControlSeparator3 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.AccordionControlSeparator5 = New DevExpress.XtraBars.Navigation.AccordionControlSeparator()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.V_ITEMS_FORECAST_ACCURACYTableAdapter = New Pharma360.DS_V_ITEMS_FORECAST_ACCURACYTableAdapters.V_ITEMS_FORECAST_ACCURACYTableAdapter()
        Me.T_FORECAST_ACCURACY_METRICSTableAdapter = New Pharma360.DS_T_FORECAST_ACCURACY_METRICSTableAdapters.T_FORECAST_ACCURACY_METRICSTableAdapter()
        Me.SpreadsheetBarController1 = New DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController(Me.components)
        Me.CheckedComboBoxEditItems = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.VITEMSFORECASTACCURACYBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.RepositoryItemCheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FluentDesignFormContainer1.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.XtraTabControlForecastAccuraccy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControlForecastAccuraccy.SuspendLayout()
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel.SuspendLayout()
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoDB.SuspendLayout()
        CType(Me.GridControlForecastAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TFORECASTACCURACYMETRICSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_T_FORECAST_ACCURACY_METRICS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewForecastAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEditFecha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEditFecha.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckedComboBoxEditItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VITEMSFORECASTACCURACYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_ITEMS_FORECAST_ACCURACY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPageSubTabAnaliticaForecastAccuracy.SuspendLayout()
        CType(Me.ChartControlForecastAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFORECASTACCURACYMETRICSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_V_FORECAST_ACCURACY_METRICS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEditLogoEmpresaImplementacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccordionControlForecastAccuracy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpreadsheetBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedComboBoxEditItems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VITEMSFORECASTACCURACYBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colforecast_accuracy
        '
        Me.colforecast_accuracy.Caption = "Accuracy"
        Me.colforecast_accuracy.ColumnEdit = Me.RepositoryItemCheckEdit
        Me.colforecast_accuracy.FieldName = "forecast_accuracy_del_ajustado"
        Me.colforecast_accuracy.Name = "colforecast_accuracy"
        Me.colforecast_accuracy.OptionsColumn.ReadOnly = True
        Me.colforecast_accuracy.Visible = True
        Me.colforecast_accuracy.VisibleIndex = 7
        Me.colforecast_accuracy.Width = 115
        '
        'RepositoryItemCheckEdit
        '
        Me.RepositoryItemCheckEdit.AutoHeight = False
        Me.RepositoryItemCheckEdit.Name = "RepositoryItemCheckEdit"
        '
        'colunidades_forecast_ajustado
        '
        Me.colunidades_forecast_ajustado.Caption = "Forecast ajustado(U)"
        Me.colunidades_forecast_ajustado.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colunidades_forecast_ajustado.DisplayFormat.FormatString = "#.###.###"
        Me.colunidades_forecast_ajustado.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colunidades_forecast_ajustado.FieldName = "forecast_unidades_ajustado"
        Me.colunidades_forecast_ajustado.GroupFormat.FormatString = "#.###.###"
        Me.colunidades_forecast_ajustado.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colunidades_forecast_ajustado.Name = "colunidades_forecast_ajustado"
        Me.colunidades_forecast_ajustado.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "unidades_forecast_ajustado", "Prom={0:0}"), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.None, "unidades_auditoria_ventas", "DisplayFormat = 'SUMA={0:###}', SummaryType = Sum, Mode = Mixed"), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.None, "unidades_forecast_p360", "DisplayFormat = 'SUMA={0:###}', SummaryType = Sum, Mode = Mixed"), New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.None, "unidades_forecast_ajustado", "DisplayFormat = 'SUMA={0:###}', SummaryType = Sum, Mode = Mixed")})
        Me.colunidades_forecast_ajustado.Visible = True
        Me.colunidades_forecast_ajustado.VisibleIndex = 5
        Me.colunidades_forecast_ajustado.Width = 155
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.Appearance.BorderColor = System.Drawing.Color.Green
        Me.RepositoryItemCalcEdit1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.RepositoryItemCalcEdit1.Appearance.Options.UseBorderColor = True
        Me.RepositoryItemCalcEdit1.Appearance.Options.UseFont = True
        Me.RepositoryItemCalcEdit1.AppearanceDropDown.BorderColor = System.Drawing.Color.Navy
        Me.RepositoryItemCalcEdit1.AppearanceDropDown.Options.UseBorderColor = True
        Me.RepositoryItemCalcEdit1.AppearanceFocused.BorderColor = System.Drawing.Color.Black
        Me.RepositoryItemCalcEdit1.AppearanceFocused.Options.UseBorderColor = True
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject36.BorderColor = System.Drawing.Color.Olive
        SerializableAppearanceObject36.Options.UseBorderColor = True
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions14, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject36, SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'barManager1
        '
        Me.barManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.bar3, Me.CommonBar1})
        Me.barManager1.DockControls.Add(Me.barDockControlTop)
        Me.barManager1.DockControls.Add(Me.barDockControlBottom)
        Me.barManager1.DockControls.Add(Me.barDockControlLeft)
        Me.barManager1.DockControls.Add(Me.barDockControlRight)
        Me.barManager1.Form = Me
        Me.barManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.SpreadsheetCommandBarButtonItem1, Me.SpreadsheetCommandBarButtonItem2, Me.SpreadsheetCommandBarButtonItem3, Me.SpreadsheetCommandBarButtonGalleryDropDownItem1, Me.SpreadsheetCommandBarButtonGalleryDropDownItem2, Me.SpreadsheetCommandBarButtonGalleryDropDownItem3, Me.SpreadsheetCommandBarButtonGalleryDropDownItem4, Me.SpreadsheetCommandBarButtonGalleryDropDownItem5, Me.SpreadsheetCommandBarButtonGalleryDropDownItem6, Me.SpreadsheetCommandBarButtonGalleryDropDownItem7, Me.SpreadsheetCommandBarButtonGalleryDropDownItem8, Me.SpreadsheetCommandBarButtonGalleryDropDownItem9, Me.SpreadsheetCommandBarButtonItem4, Me.SpreadsheetCommandBarButtonItem5, Me.SpreadsheetCommandBarButtonItem6, Me.SpreadsheetCommandBarButtonItem7, Me.SpreadsheetCommandBarButtonItem8, Me.SpreadsheetCommandBarButtonItem9, Me.SpreadsheetCommandBarButtonItem10, Me.SpreadsheetCommandBarButtonItem11, Me.SpreadsheetCommandBarButtonItem12, Me.SpreadsheetCommandBarButtonItem13, Me.SpreadsheetCommandBarButtonItem14, Me.SpreadsheetCommandBarButtonItem15, Me.SpreadsheetCommandBarButtonItem16})
        Me.barManager1.MaxItemId = 29
        Me.barManager1.StatusBar = Me.bar3
        '
        'bar3
        '
        Me.bar3.BarName = "Status bar"
        Me.bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.bar3.DockCol = 0
        Me.bar3.DockRow = 0
        Me.bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.bar3.OptionsBar.AllowQuickCustomization = False
        Me.bar3.OptionsBar.DrawDragBorder = False
        Me.bar3.OptionsBar.UseWholeRow = True
        Me.bar3.Text = "Status bar"
        '
        'CommonBar1
        '
        Me.CommonBar1.Control = Me.SpreadsheetControlForecastAccuracyAjustes
        Me.CommonBar1.DockCol = 0
        Me.CommonBar1.DockRow = 0
        Me.CommonBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.CommonBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem10), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem11), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem12), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem13), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem14), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem15), New DevExpress.XtraBars.LinkPersistInfo(Me.SpreadsheetCommandBarButtonItem16)})
        '
        'SpreadsheetControlForecastAccuracyAjustes
        '
        Me.SpreadsheetControlForecastAccuracyAjustes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SpreadsheetControlForecastAccuracyAjustes.Location = New System.Drawing.Point(0, 32)
        Me.SpreadsheetControlForecastAccuracyAjustes.MenuManager = Me.barManager1
        Me.SpreadsheetControlForecastAccuracyAjustes.Name = "SpreadsheetControlForecastAccuracyAjustes"
        Me.SpreadsheetControlForecastAccuracyAjustes.Size = New System.Drawing.Size(1497, 520)
        Me.SpreadsheetControlForecastAccuracyAjustes.TabIndex = 0
        Me.SpreadsheetControlForecastAccuracyAjustes.Text = "SpreadsheetControl1"
        '
        'SpreadsheetCommandBarButtonItem6
        '
        Me.SpreadsheetCommandBarButtonItem6.CommandName = "FileNew"
        Me.SpreadsheetCommandBarButtonItem6.Id = 18
        Me.SpreadsheetCommandBarButtonItem6.Name = "SpreadsheetCommandBarButtonItem6"
        '
        'SpreadsheetCommandBarButtonItem7
        '
        Me.SpreadsheetCommandBarButtonItem7.CommandName = "FileOpen"
        Me.SpreadsheetCommandBarButtonItem7.Id = 19
        Me.SpreadsheetCommandBarButtonItem7.Name = "SpreadsheetCommandBarButtonItem7"
        '
        'SpreadsheetCommandBarButtonItem8
        '
        Me.SpreadsheetCommandBarButtonItem8.CommandName = "FileSave"
        Me.SpreadsheetCommandBarButtonItem8.Id = 20
        Me.SpreadsheetCommandBarButtonItem8.Name = "SpreadsheetCommandBarButtonItem8"
        '
        'SpreadsheetCommandBarButtonItem9
        '
        Me.SpreadsheetCommandBarButtonItem9.CommandName = "FileSaveAs"
        Me.SpreadsheetCommandBarButtonItem9.Id = 21
        Me.SpreadsheetCommandBarButtonItem9.Name = "SpreadsheetCommandBarButtonItem9"
        '
        'SpreadsheetCommandBarButtonItem10
        '
        Me.SpreadsheetCommandBarButtonItem10.CommandName = "FileQuickPrint"
        Me.SpreadsheetCommandBarButtonItem10.Id = 22
        Me.SpreadsheetCommandBarButtonItem10.Name = "SpreadsheetCommandBarButtonItem10"
        '
        'SpreadsheetCommandBarButtonItem11
        '
        Me.SpreadsheetCommandBarButtonItem11.CommandName = "FilePrint"
        Me.SpreadsheetCommandBarButtonItem11.Id = 23
        Me.SpreadsheetCommandBarButtonItem11.Name = "SpreadsheetCommandBarButtonItem11"
        '
        'SpreadsheetCommandBarButtonItem12
        '
        Me.SpreadsheetCommandBarButtonItem12.CommandName = "FilePrintPreview"
        Me.SpreadsheetCommandBarButtonItem12.Id = 24
        Me.SpreadsheetCommandBarButtonItem12.Name = "SpreadsheetCommandBarButtonItem12"
        '
        'SpreadsheetCommandBarButtonItem13
        '
        Me.SpreadsheetCommandBarButtonItem13.CommandName = "FileUndo"
        Me.SpreadsheetCommandBarButtonItem13.Id = 25
        Me.SpreadsheetCommandBarButtonItem13.Name = "SpreadsheetCommandBarButtonItem13"
        '
        'SpreadsheetCommandBarButtonItem14
        '
        Me.SpreadsheetCommandBarButtonItem14.CommandName = "FileRedo"
        Me.SpreadsheetCommandBarButtonItem14.Id = 26
        Me.SpreadsheetCommandBarButtonItem14.Name = "SpreadsheetCommandBarButtonItem14"
        '
        'SpreadsheetCommandBarButtonItem15
        '
        Me.SpreadsheetCommandBarButtonItem15.CommandName = "FileEncrypt"
        Me.SpreadsheetCommandBarButtonItem15.Id = 27
        Me.SpreadsheetCommandBarButtonItem15.Name = "SpreadsheetCommandBarButtonItem15"
        '
        'SpreadsheetCommandBarButtonItem16
        '
        Me.SpreadsheetCommandBarButtonItem16.CommandName = "FileShowDocumentProperties"
        Me.SpreadsheetCommandBarButtonItem16.Id = 28
        Me.SpreadsheetCommandBarButtonItem16.Name = "SpreadsheetCommandBarButtonItem16"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(200, 148)
        Me.barDockControlTop.Manager = Me.barManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1505, 28)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(200, 765)
        Me.barDockControlBottom.Manager = Me.barManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1505, 23)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(200, 176)
        Me.barDockControlLeft.Manager = Me.barManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 589)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1705, 176)
        Me.barDockControlRight.Manager = Me.barManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 589)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "BarButtonItem1"
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "BarButtonItem2"
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "BarButtonItem3"
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'SpreadsheetCommandBarButtonItem1
        '
        Me.SpreadsheetCommandBarButtonItem1.CommandName = "InsertPivotTable"
        Me.SpreadsheetCommandBarButtonItem1.Id = 4
        Me.SpreadsheetCommandBarButtonItem1.Name = "SpreadsheetCommandBarButtonItem1"
        '
        'SpreadsheetCommandBarButtonItem2
        '
        Me.SpreadsheetCommandBarButtonItem2.CommandName = "InsertTable"
        Me.SpreadsheetCommandBarButtonItem2.Id = 5
        Me.SpreadsheetCommandBarButtonItem2.Name = "SpreadsheetCommandBarButtonItem2"
        '
        'SpreadsheetCommandBarButtonItem3
        '
        Me.SpreadsheetCommandBarButtonItem3.CommandName = "InsertPicture"
        Me.SpreadsheetCommandBarButtonItem3.Id = 6
        Me.SpreadsheetCommandBarButtonItem3.Name = "SpreadsheetCommandBarButtonItem3"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem1
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem1.CommandName = "InsertChartColumnCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem1.DropDownControl = Me.CommandBarGalleryDropDown1
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem1.Id = 7
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem1.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem1"
        '
        'CommandBarGalleryDropDown1
        '
        Me.CommandBarGalleryDropDown1.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup1.CommandName = "InsertChartColumn2DCommandGroup"
        SpreadsheetCommandGalleryItem1.CommandName = "InsertChartColumnClustered2D"
        SpreadsheetCommandGalleryItem2.CommandName = "InsertChartColumnStacked2D"
        SpreadsheetCommandGalleryItem3.CommandName = "InsertChartColumnPercentStacked2D"
        SpreadsheetCommandGalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem1, SpreadsheetCommandGalleryItem2, SpreadsheetCommandGalleryItem3})
        SpreadsheetCommandGalleryItemGroup2.CommandName = "InsertChartColumn3DCommandGroup"
        SpreadsheetCommandGalleryItem4.CommandName = "InsertChartColumnClustered3D"
        SpreadsheetCommandGalleryItem5.CommandName = "InsertChartColumnStacked3D"
        SpreadsheetCommandGalleryItem6.CommandName = "InsertChartColumnPercentStacked3D"
        SpreadsheetCommandGalleryItem7.CommandName = "InsertChartColumn3D"
        SpreadsheetCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem4, SpreadsheetCommandGalleryItem5, SpreadsheetCommandGalleryItem6, SpreadsheetCommandGalleryItem7})
        SpreadsheetCommandGalleryItemGroup3.CommandName = "InsertChartCylinderCommandGroup"
        SpreadsheetCommandGalleryItem8.CommandName = "InsertChartCylinderClustered"
        SpreadsheetCommandGalleryItem9.CommandName = "InsertChartCylinderStacked"
        SpreadsheetCommandGalleryItem10.CommandName = "InsertChartCylinderPercentStacked"
        SpreadsheetCommandGalleryItem11.CommandName = "InsertChartCylinder"
        SpreadsheetCommandGalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem8, SpreadsheetCommandGalleryItem9, SpreadsheetCommandGalleryItem10, SpreadsheetCommandGalleryItem11})
        SpreadsheetCommandGalleryItemGroup4.CommandName = "InsertChartConeCommandGroup"
        SpreadsheetCommandGalleryItem12.CommandName = "InsertChartConeClustered"
        SpreadsheetCommandGalleryItem13.CommandName = "InsertChartConeStacked"
        SpreadsheetCommandGalleryItem14.CommandName = "InsertChartConePercentStacked"
        SpreadsheetCommandGalleryItem15.CommandName = "InsertChartCone"
        SpreadsheetCommandGalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem12, SpreadsheetCommandGalleryItem13, SpreadsheetCommandGalleryItem14, SpreadsheetCommandGalleryItem15})
        SpreadsheetCommandGalleryItemGroup5.CommandName = "InsertChartPyramidCommandGroup"
        SpreadsheetCommandGalleryItem16.CommandName = "InsertChartPyramidClustered"
        SpreadsheetCommandGalleryItem17.CommandName = "InsertChartPyramidStacked"
        SpreadsheetCommandGalleryItem18.CommandName = "InsertChartPyramidPercentStacked"
        SpreadsheetCommandGalleryItem19.CommandName = "InsertChartPyramid"
        SpreadsheetCommandGalleryItemGroup5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem16, SpreadsheetCommandGalleryItem17, SpreadsheetCommandGalleryItem18, SpreadsheetCommandGalleryItem19})
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup1, SpreadsheetCommandGalleryItemGroup2, SpreadsheetCommandGalleryItemGroup3, SpreadsheetCommandGalleryItemGroup4, SpreadsheetCommandGalleryItemGroup5})
        Me.CommandBarGalleryDropDown1.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown1.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown1.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem2
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem2.CommandName = "InsertChartLineCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem2.DropDownControl = Me.CommandBarGalleryDropDown2
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem2.Id = 8
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem2.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem2"
        '
        'CommandBarGalleryDropDown2
        '
        Me.CommandBarGalleryDropDown2.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup6.CommandName = "InsertChartLine2DCommandGroup"
        SpreadsheetCommandGalleryItem20.CommandName = "InsertChartLine"
        SpreadsheetCommandGalleryItem21.CommandName = "InsertChartStackedLine"
        SpreadsheetCommandGalleryItem22.CommandName = "InsertChartPercentStackedLine"
        SpreadsheetCommandGalleryItem23.CommandName = "InsertChartLineWithMarkers"
        SpreadsheetCommandGalleryItem24.CommandName = "InsertChartStackedLineWithMarkers"
        SpreadsheetCommandGalleryItem25.CommandName = "InsertChartPercentStackedLineWithMarkers"
        SpreadsheetCommandGalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem20, SpreadsheetCommandGalleryItem21, SpreadsheetCommandGalleryItem22, SpreadsheetCommandGalleryItem23, SpreadsheetCommandGalleryItem24, SpreadsheetCommandGalleryItem25})
        SpreadsheetCommandGalleryItemGroup7.CommandName = "InsertChartLine3DCommandGroup"
        SpreadsheetCommandGalleryItem26.CommandName = "InsertChartLine3D"
        SpreadsheetCommandGalleryItemGroup7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem26})
        Me.CommandBarGalleryDropDown2.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup6, SpreadsheetCommandGalleryItemGroup7})
        Me.CommandBarGalleryDropDown2.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown2.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown2.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown2.Name = "CommandBarGalleryDropDown2"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem3
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem3.CommandName = "InsertChartPieCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem3.DropDownControl = Me.CommandBarGalleryDropDown3
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem3.Id = 9
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem3.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem3"
        '
        'CommandBarGalleryDropDown3
        '
        Me.CommandBarGalleryDropDown3.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup8.CommandName = "InsertChartPie2DCommandGroup"
        SpreadsheetCommandGalleryItem27.CommandName = "InsertChartPie2D"
        SpreadsheetCommandGalleryItem28.CommandName = "InsertChartPieExploded2D"
        SpreadsheetCommandGalleryItemGroup8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem27, SpreadsheetCommandGalleryItem28})
        SpreadsheetCommandGalleryItemGroup9.CommandName = "InsertChartPie3DCommandGroup"
        SpreadsheetCommandGalleryItem29.CommandName = "InsertChartPie3D"
        SpreadsheetCommandGalleryItem30.CommandName = "InsertChartPieExploded3D"
        SpreadsheetCommandGalleryItemGroup9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem29, SpreadsheetCommandGalleryItem30})
        SpreadsheetCommandGalleryItemGroup10.CommandName = "InsertChartDoughnut2DCommandGroup"
        SpreadsheetCommandGalleryItem31.CommandName = "InsertChartDoughnut2D"
        SpreadsheetCommandGalleryItem32.CommandName = "InsertChartDoughnutExploded2D"
        SpreadsheetCommandGalleryItemGroup10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem31, SpreadsheetCommandGalleryItem32})
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup8, SpreadsheetCommandGalleryItemGroup9, SpreadsheetCommandGalleryItemGroup10})
        Me.CommandBarGalleryDropDown3.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown3.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown3.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown3.Name = "CommandBarGalleryDropDown3"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem4
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem4.CommandName = "InsertChartBarCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem4.DropDownControl = Me.CommandBarGalleryDropDown4
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem4.Id = 10
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem4.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem4"
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup11.CommandName = "InsertChartBar2DCommandGroup"
        SpreadsheetCommandGalleryItem33.CommandName = "InsertChartBarClustered2D"
        SpreadsheetCommandGalleryItem34.CommandName = "InsertChartBarStacked2D"
        SpreadsheetCommandGalleryItem35.CommandName = "InsertChartBarPercentStacked2D"
        SpreadsheetCommandGalleryItemGroup11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem33, SpreadsheetCommandGalleryItem34, SpreadsheetCommandGalleryItem35})
        SpreadsheetCommandGalleryItemGroup12.CommandName = "InsertChartBar3DCommandGroup"
        SpreadsheetCommandGalleryItem36.CommandName = "InsertChartBarClustered3D"
        SpreadsheetCommandGalleryItem37.CommandName = "InsertChartBarStacked3D"
        SpreadsheetCommandGalleryItem38.CommandName = "InsertChartBarPercentStacked3D"
        SpreadsheetCommandGalleryItemGroup12.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem36, SpreadsheetCommandGalleryItem37, SpreadsheetCommandGalleryItem38})
        SpreadsheetCommandGalleryItemGroup13.CommandName = "InsertChartHorizontalCylinderCommandGroup"
        SpreadsheetCommandGalleryItem39.CommandName = "InsertChartHorizontalCylinderClustered"
        SpreadsheetCommandGalleryItem40.CommandName = "InsertChartHorizontalCylinderStacked"
        SpreadsheetCommandGalleryItem41.CommandName = "InsertChartHorizontalCylinderPercentStacked"
        SpreadsheetCommandGalleryItemGroup13.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem39, SpreadsheetCommandGalleryItem40, SpreadsheetCommandGalleryItem41})
        SpreadsheetCommandGalleryItemGroup14.CommandName = "InsertChartHorizontalConeCommandGroup"
        SpreadsheetCommandGalleryItem42.CommandName = "InsertChartHorizontalConeClustered"
        SpreadsheetCommandGalleryItem43.CommandName = "InsertChartHorizontalConeStacked"
        SpreadsheetCommandGalleryItem44.CommandName = "InsertChartHorizontalConePercentStacked"
        SpreadsheetCommandGalleryItemGroup14.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem42, SpreadsheetCommandGalleryItem43, SpreadsheetCommandGalleryItem44})
        SpreadsheetCommandGalleryItemGroup15.CommandName = "InsertChartHorizontalPyramidCommandGroup"
        SpreadsheetCommandGalleryItem45.CommandName = "InsertChartHorizontalPyramidClustered"
        SpreadsheetCommandGalleryItem46.CommandName = "InsertChartHorizontalPyramidStacked"
        SpreadsheetCommandGalleryItem47.CommandName = "InsertChartHorizontalPyramidPercentStacked"
        SpreadsheetCommandGalleryItemGroup15.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem45, SpreadsheetCommandGalleryItem46, SpreadsheetCommandGalleryItem47})
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup11, SpreadsheetCommandGalleryItemGroup12, SpreadsheetCommandGalleryItemGroup13, SpreadsheetCommandGalleryItemGroup14, SpreadsheetCommandGalleryItemGroup15})
        Me.CommandBarGalleryDropDown4.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown4.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown4.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem5
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem5.CommandName = "InsertChartAreaCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem5.DropDownControl = Me.CommandBarGalleryDropDown5
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem5.Id = 11
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem5.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem5"
        '
        'CommandBarGalleryDropDown5
        '
        Me.CommandBarGalleryDropDown5.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup16.CommandName = "InsertChartArea2DCommandGroup"
        SpreadsheetCommandGalleryItem48.CommandName = "InsertChartArea"
        SpreadsheetCommandGalleryItem49.CommandName = "InsertChartStackedArea"
        SpreadsheetCommandGalleryItem50.CommandName = "InsertChartPercentStackedArea"
        SpreadsheetCommandGalleryItemGroup16.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem48, SpreadsheetCommandGalleryItem49, SpreadsheetCommandGalleryItem50})
        SpreadsheetCommandGalleryItemGroup17.CommandName = "InsertChartArea3DCommandGroup"
        SpreadsheetCommandGalleryItem51.CommandName = "InsertChartArea3D"
        SpreadsheetCommandGalleryItem52.CommandName = "InsertChartStackedArea3D"
        SpreadsheetCommandGalleryItem53.CommandName = "InsertChartPercentStackedArea3D"
        SpreadsheetCommandGalleryItemGroup17.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem51, SpreadsheetCommandGalleryItem52, SpreadsheetCommandGalleryItem53})
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup16, SpreadsheetCommandGalleryItemGroup17})
        Me.CommandBarGalleryDropDown5.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown5.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown5.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown5.Name = "CommandBarGalleryDropDown5"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem6
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem6.CommandName = "InsertChartScatterCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem6.DropDownControl = Me.CommandBarGalleryDropDown6
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem6.Id = 12
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem6.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem6"
        '
        'CommandBarGalleryDropDown6
        '
        Me.CommandBarGalleryDropDown6.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup18.CommandName = "InsertChartScatterCommandGroup"
        SpreadsheetCommandGalleryItem54.CommandName = "InsertChartScatterMarkers"
        SpreadsheetCommandGalleryItem55.CommandName = "InsertChartScatterSmoothLinesAndMarkers"
        SpreadsheetCommandGalleryItem56.CommandName = "InsertChartScatterSmoothLines"
        SpreadsheetCommandGalleryItem57.CommandName = "InsertChartScatterLinesAndMarkers"
        SpreadsheetCommandGalleryItem58.CommandName = "InsertChartScatterLines"
        SpreadsheetCommandGalleryItemGroup18.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem54, SpreadsheetCommandGalleryItem55, SpreadsheetCommandGalleryItem56, SpreadsheetCommandGalleryItem57, SpreadsheetCommandGalleryItem58})
        SpreadsheetCommandGalleryItemGroup19.CommandName = "InsertChartBubbleCommandGroup"
        SpreadsheetCommandGalleryItem59.CommandName = "InsertChartBubble"
        SpreadsheetCommandGalleryItem60.CommandName = "InsertChartBubble3D"
        SpreadsheetCommandGalleryItemGroup19.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem59, SpreadsheetCommandGalleryItem60})
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup18, SpreadsheetCommandGalleryItemGroup19})
        Me.CommandBarGalleryDropDown6.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown6.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown6.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem7
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem7.CommandName = "InsertChartStatisticCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem7.DropDownControl = Me.CommandBarGalleryDropDown7
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem7.Id = 13
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem7.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem7"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup20.CommandName = "InsertChartHistogramCommandGroup"
        SpreadsheetCommandGalleryItem61.CommandName = "InsertChartHistogram"
        SpreadsheetCommandGalleryItem62.CommandName = "InsertChartPareto"
        SpreadsheetCommandGalleryItemGroup20.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem61, SpreadsheetCommandGalleryItem62})
        SpreadsheetCommandGalleryItemGroup21.CommandName = "InsertChartBoxAndWhiskerCommandGroup"
        SpreadsheetCommandGalleryItem63.CommandName = "InsertChartBoxAndWhisker"
        SpreadsheetCommandGalleryItemGroup21.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem63})
        Me.CommandBarGalleryDropDown7.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup20, SpreadsheetCommandGalleryItemGroup21})
        Me.CommandBarGalleryDropDown7.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown7.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown7.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem8
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem8.CommandName = "InsertChartHierarchyCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem8.DropDownControl = Me.CommandBarGalleryDropDown8
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem8.Id = 14
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem8.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem8"
        '
        'CommandBarGalleryDropDown8
        '
        Me.CommandBarGalleryDropDown8.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup22.CommandName = "InsertChartTreemapCommandGroup"
        SpreadsheetCommandGalleryItem64.CommandName = "InsertChartTreemap"
        SpreadsheetCommandGalleryItemGroup22.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem64})
        SpreadsheetCommandGalleryItemGroup23.CommandName = "InsertChartSunburstCommandGroup"
        SpreadsheetCommandGalleryItem65.CommandName = "InsertChartSunburst"
        SpreadsheetCommandGalleryItemGroup23.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem65})
        Me.CommandBarGalleryDropDown8.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup22, SpreadsheetCommandGalleryItemGroup23})
        Me.CommandBarGalleryDropDown8.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown8.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown8.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        '
        'SpreadsheetCommandBarButtonGalleryDropDownItem9
        '
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem9.CommandName = "InsertChartOtherCommandGroup"
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem9.DropDownControl = Me.CommandBarGalleryDropDown9
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem9.Id = 15
        Me.SpreadsheetCommandBarButtonGalleryDropDownItem9.Name = "SpreadsheetCommandBarButtonGalleryDropDownItem9"
        '
        'CommandBarGalleryDropDown9
        '
        Me.CommandBarGalleryDropDown9.Gallery.AllowFilter = False
        SpreadsheetCommandGalleryItemGroup24.CommandName = "InsertChartWaterfallCommandGroup"
        SpreadsheetCommandGalleryItem66.CommandName = "InsertChartWaterfall"
        SpreadsheetCommandGalleryItemGroup24.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem66})
        SpreadsheetCommandGalleryItemGroup25.CommandName = "InsertChartFunnelCommandGroup"
        SpreadsheetCommandGalleryItem67.CommandName = "InsertChartFunnel"
        SpreadsheetCommandGalleryItemGroup25.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem67})
        SpreadsheetCommandGalleryItemGroup26.CommandName = "InsertChartStockCommandGroup"
        SpreadsheetCommandGalleryItem68.CommandName = "InsertChartStockHighLowClose"
        SpreadsheetCommandGalleryItem69.CommandName = "InsertChartStockOpenHighLowClose"
        SpreadsheetCommandGalleryItem70.CommandName = "InsertChartStockVolumeHighLowClose"
        SpreadsheetCommandGalleryItem71.CommandName = "InsertChartStockVolumeOpenHighLowClose"
        SpreadsheetCommandGalleryItemGroup26.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem68, SpreadsheetCommandGalleryItem69, SpreadsheetCommandGalleryItem70, SpreadsheetCommandGalleryItem71})
        SpreadsheetCommandGalleryItemGroup27.CommandName = "InsertChartRadarCommandGroup"
        SpreadsheetCommandGalleryItem72.CommandName = "InsertChartRadar"
        SpreadsheetCommandGalleryItem73.CommandName = "InsertChartRadarWithMarkers"
        SpreadsheetCommandGalleryItem74.CommandName = "InsertChartRadarFilled"
        SpreadsheetCommandGalleryItemGroup27.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {SpreadsheetCommandGalleryItem72, SpreadsheetCommandGalleryItem73, SpreadsheetCommandGalleryItem74})
        Me.CommandBarGalleryDropDown9.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {SpreadsheetCommandGalleryItemGroup24, SpreadsheetCommandGalleryItemGroup25, SpreadsheetCommandGalleryItemGroup26, SpreadsheetCommandGalleryItemGroup27})
        Me.CommandBarGalleryDropDown9.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown9.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[Auto]
        Me.CommandBarGalleryDropDown9.Manager = Me.barManager1
        Me.CommandBarGalleryDropDown9.Name = "CommandBarGalleryDropDown9"
        '
        'SpreadsheetCommandBarButtonItem4
        '
        Me.SpreadsheetCommandBarButtonItem4.CommandName = "InsertHyperlink"
        Me.SpreadsheetCommandBarButtonItem4.Id = 16
        Me.SpreadsheetCommandBarButtonItem4.Name = "SpreadsheetCommandBarButtonItem4"
        '
        'SpreadsheetCommandBarButtonItem5
        '
        Me.SpreadsheetCommandBarButtonItem5.CommandName = "InsertSymbol"
        Me.SpreadsheetCommandBarButtonItem5.Id = 17
        Me.SpreadsheetCommandBarButtonItem5.Name = "SpreadsheetCommandBarButtonItem5"
        '
        'FluentDesignFormContainer1
        '
        Me.FluentDesignFormContainer1.Controls.Add(Me.SplitContainerControl1)
        Me.FluentDesignFormContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FluentDesignFormContainer1.Location = New System.Drawing.Point(200, 176)
        Me.FluentDesignFormContainer1.Name = "FluentDesignFormContainer1"
        Me.FluentDesignFormContainer1.Size = New System.Drawing.Size(1505, 589)
        Me.FluentDesignFormContainer1.TabIndex = 4
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.XtraTabControlForecastAccuraccy)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1505, 589)
        Me.SplitContainerControl1.SplitterPosition = 0
        Me.SplitContainerControl1.TabIndex = 1
        '
        'XtraTabControlForecastAccuraccy
        '
        Me.XtraTabControlForecastAccuraccy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControlForecastAccuraccy.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControlForecastAccuraccy.Name = "XtraTabControlForecastAccuraccy"
        Me.XtraTabControlForecastAccuraccy.SelectedTabPage = Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel
        Me.XtraTabControlForecastAccuraccy.Size = New System.Drawing.Size(1505, 581)
        Me.XtraTabControlForecastAccuraccy.TabIndex = 2
        Me.XtraTabControlForecastAccuraccy.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel, Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoDB, Me.XtraTabPageSubTabAnaliticaForecastAccuracy})
        '
        'XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel
        '
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel.Controls.Add(Me.SpreadsheetControlForecastAccuracyAjustes)
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel.Controls.Add(Me.SplitterControl1)
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel.Controls.Add(Me.SpreadsheetFormulaBar1)
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel.Name = "XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel"
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel.Size = New System.Drawing.Size(1497, 552)
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel.Text = "Ajustes forecast Accuracy (Modalidad horizontal)"
        '
        'SplitterControl1
        '
        Me.SplitterControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SplitterControl1.Location = New System.Drawing.Point(0, 24)
        Me.SplitterControl1.MinSize = 20
        Me.SplitterControl1.Name = "SplitterControl1"
        Me.SplitterControl1.Size = New System.Drawing.Size(1497, 8)
        Me.SplitterControl1.TabIndex = 1
        Me.SplitterControl1.TabStop = False
        '
        'SpreadsheetFormulaBar1
        '
        Me.SpreadsheetFormulaBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SpreadsheetFormulaBar1.Location = New System.Drawing.Point(0, 0)
        Me.SpreadsheetFormulaBar1.MinimumSize = New System.Drawing.Size(0, 24)
        Me.SpreadsheetFormulaBar1.Name = "SpreadsheetFormulaBar1"
        Me.SpreadsheetFormulaBar1.Size = New System.Drawing.Size(1497, 24)
        Me.SpreadsheetFormulaBar1.SpreadsheetControl = Me.SpreadsheetControlForecastAccuracyAjustes
        Me.SpreadsheetFormulaBar1.TabIndex = 2
        '
        'XtraTabPageSubTabAjustesForecastAccuracyFormatoDB
        '
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoDB.Controls.Add(Me.GridControlForecastAccuracy)
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoDB.Name = "XtraTabPageSubTabAjustesForecastAccuracyFormatoDB"
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoDB.Size = New System.Drawing.Size(1497, 552)
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoDB.Text = "Ajustes forecast Accuracy (Modalidad Vertical)"
        '
        'GridControlForecastAccuracy
        '
        Me.GridControlForecastAccuracy.DataSource = Me.TFORECASTACCURACYMETRICSBindingSource
        Me.GridControlForecastAccuracy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlForecastAccuracy.Location = New System.Drawing.Point(0, 0)
        Me.GridControlForecastAccuracy.MainView = Me.GridViewForecastAccuracy
        Me.GridControlForecastAccuracy.MenuManager = Me.RibbonControl1
        Me.GridControlForecastAccuracy.Name = "GridControlForecastAccuracy"
        Me.GridControlForecastAccuracy.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckedComboBoxEditItems, Me.RepositoryItemCheckEdit, Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos, Me.RepositoryItemCalcEdit1, Me.RepositoryItemDateEditFecha})
        Me.GridControlForecastAccuracy.Size = New System.Drawing.Size(1497, 552)
        Me.GridControlForecastAccuracy.TabIndex = 2
        Me.GridControlForecastAccuracy.ToolTipController = Me.ToolTipControllerForecastAccuyacy
        Me.GridControlForecastAccuracy.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewForecastAccuracy})
        '
        'TFORECASTACCURACYMETRICSBindingSource
        '
        Me.TFORECASTACCURACYMETRICSBindingSource.DataMember = "T_FORECAST_ACCURACY_METRICS"
        Me.TFORECASTACCURACYMETRICSBindingSource.DataSource = Me.DS_T_FORECAST_ACCURACY_METRICS
        '
        'DS_T_FORECAST_ACCURACY_METRICS
        '
        Me.DS_T_FORECAST_ACCURACY_METRICS.DataSetName = "DS_T_FORECAST_ACCURACY_METRICS"
        Me.DS_T_FORECAST_ACCURACY_METRICS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewForecastAccuracy
        '
        Me.GridViewForecastAccuracy.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colfecha_ordFormatoConMes, Me.colforecast_id1, Me.colitem_id1, Me.colunidades_sellin, Me.colunidades_auditoria_ventas, Me.colunidades_forecast_p360, Me.colunidades_forecast_ajustado, Me.colporcentaje_diferencial, Me.colforecast_accuracy, Me.colforecast_accuracy_valoracion, Me.coldecil, Me.colusuario, Me.colforecast_cambiado, Me.colforecast_excepcion, Me.colforecast_excepcion_motivo})
        GridFormatRule1.Column = Me.colforecast_accuracy
        GridFormatRule1.ColumnApplyTo = Me.colforecast_accuracy
        GridFormatRule1.Name = "FormatCumplioConForecastAccuracy"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.LightCyan
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "Iif([forecast_accuracy_del_ajustado] = True, True, False)"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule1.StopIfTrue = True
        GridFormatRule2.Name = "FormatIconosQuintilForecast"
        FormatConditionIconSet1.CategoryName = "Ratings"
        FormatConditionIconSetIcon9.PredefinedName = "Rating5_1.png"
        FormatConditionIconSetIcon9.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon10.PredefinedName = "Rating5_2.png"
        FormatConditionIconSetIcon10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        FormatConditionIconSetIcon10.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon11.PredefinedName = "Rating5_3.png"
        FormatConditionIconSetIcon11.Value = New Decimal(New Integer() {2, 0, 0, 0})
        FormatConditionIconSetIcon11.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon12.PredefinedName = "Rating5_4.png"
        FormatConditionIconSetIcon12.Value = New Decimal(New Integer() {3, 0, 0, 0})
        FormatConditionIconSetIcon12.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSetIcon13.PredefinedName = "Rating5_5.png"
        FormatConditionIconSetIcon13.Value = New Decimal(New Integer() {4, 0, 0, 0})
        FormatConditionIconSetIcon13.ValueComparison = DevExpress.XtraEditors.FormatConditionComparisonType.GreaterOrEqual
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon9)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon10)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon11)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon12)
        FormatConditionIconSet1.Icons.Add(FormatConditionIconSetIcon13)
        FormatConditionIconSet1.Name = "Ratings5"
        FormatConditionIconSet1.ValueType = DevExpress.XtraEditors.FormatConditionValueType.Number
        FormatConditionRuleIconSet1.IconSet = FormatConditionIconSet1
        GridFormatRule2.Rule = FormatConditionRuleIconSet1
        GridFormatRule3.Column = Me.colunidades_forecast_ajustado
        GridFormatRule3.ColumnApplyTo = Me.colunidades_forecast_ajustado
        GridFormatRule3.Name = "FormatSeCambioForecastP360"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.LightCyan
        FormatConditionRuleExpression1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Appearance.Options.UseFont = True
        FormatConditionRuleExpression1.Expression = "Iif([forecast_cambiado] = True, True, False)"
        GridFormatRule3.Rule = FormatConditionRuleExpression1
        GridFormatRule4.Column = Me.colunidades_forecast_ajustado
        GridFormatRule4.ColumnApplyTo = Me.colunidades_forecast_ajustado
        GridFormatRule4.Name = "FormatFechaAnterior"
        FormatConditionRuleExpression2.AllowAnimation = DevExpress.Utils.DefaultBoolean.[True]
        FormatConditionRuleExpression2.Appearance.BorderColor = System.Drawing.Color.RosyBrown
        FormatConditionRuleExpression2.Appearance.Options.UseBorderColor = True
        FormatConditionRuleExpression2.Expression = "Iif([fecha_ord] <= Now(), True, False)"
        GridFormatRule4.Rule = FormatConditionRuleExpression2
        Me.GridViewForecastAccuracy.FormatRules.Add(GridFormatRule1)
        Me.GridViewForecastAccuracy.FormatRules.Add(GridFormatRule2)
        Me.GridViewForecastAccuracy.FormatRules.Add(GridFormatRule3)
        Me.GridViewForecastAccuracy.FormatRules.Add(GridFormatRule4)
        Me.GridViewForecastAccuracy.GridControl = Me.GridControlForecastAccuracy
        Me.GridViewForecastAccuracy.GroupCount = 1
        Me.GridViewForecastAccuracy.Name = "GridViewForecastAccuracy"
        Me.GridViewForecastAccuracy.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridViewForecastAccuracy.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewForecastAccuracy.OptionsDetail.AllowOnlyOneMasterRowExpanded = True
        Me.GridViewForecastAccuracy.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colitem_id1, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colfecha_ordFormatoConMes, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colfecha_ordFormatoConMes
        '
        Me.colfecha_ordFormatoConMes.Caption = "Fecha"
        Me.colfecha_ordFormatoConMes.ColumnEdit = Me.RepositoryItemDateEditFecha
        Me.colfecha_ordFormatoConMes.DisplayFormat.FormatString = "MMMM yyyy"
        Me.colfecha_ordFormatoConMes.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colfecha_ordFormatoConMes.FieldName = "fecha_ord"
        Me.colfecha_ordFormatoConMes.GroupFormat.FormatString = "MMMM yyyy"
        Me.colfecha_ordFormatoConMes.GroupFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colfecha_ordFormatoConMes.Name = "colfecha_ordFormatoConMes"
        Me.colfecha_ordFormatoConMes.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colfecha_ordFormatoConMes.OptionsColumn.ReadOnly = True
        Me.colfecha_ordFormatoConMes.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[True]
        Me.colfecha_ordFormatoConMes.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colfecha_ordFormatoConMes.Visible = True
        Me.colfecha_ordFormatoConMes.VisibleIndex = 0
        Me.colfecha_ordFormatoConMes.Width = 169
        '
        'RepositoryItemDateEditFecha
        '
        Me.RepositoryItemDateEditFecha.AutoHeight = False
        Me.RepositoryItemDateEditFecha.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEditFecha.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemDateEditFecha.CalendarTimeProperties.DisplayFormat.FormatString = "MMMM yyyy"
        Me.RepositoryItemDateEditFecha.CalendarTimeProperties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEditFecha.CalendarTimeProperties.EditFormat.FormatString = "MMMM yyyy"
        Me.RepositoryItemDateEditFecha.CalendarTimeProperties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEditFecha.DisplayFormat.FormatString = "MMMM yyyy"
        Me.RepositoryItemDateEditFecha.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEditFecha.EditFormat.FormatString = "MMMM yyyy"
        Me.RepositoryItemDateEditFecha.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEditFecha.Name = "RepositoryItemDateEditFecha"
        Me.RepositoryItemDateEditFecha.ReadOnly = True
        '
        'colforecast_id1
        '
        Me.colforecast_id1.Caption = "Id Forecast"
        Me.colforecast_id1.FieldName = "forecast_id"
        Me.colforecast_id1.Name = "colforecast_id1"
        Me.colforecast_id1.OptionsColumn.ReadOnly = True
        Me.colforecast_id1.Width = 89
        '
        'colitem_id1
        '
        Me.colitem_id1.Caption = "Item"
        Me.colitem_id1.ColumnEdit = Me.RepositoryItemCheckedComboBoxEditItems
        Me.colitem_id1.FieldName = "item_id"
        Me.colitem_id1.Name = "colitem_id1"
        Me.colitem_id1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.colitem_id1.OptionsColumn.ReadOnly = True
        Me.colitem_id1.OptionsFilter.FilterBySortField = DevExpress.Utils.DefaultBoolean.[True]
        Me.colitem_id1.SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Me.colitem_id1.Visible = True
        Me.colitem_id1.VisibleIndex = 1
        Me.colitem_id1.Width = 260
        '
        'RepositoryItemCheckedComboBoxEditItems
        '
        Me.RepositoryItemCheckedComboBoxEditItems.AutoHeight = False
        Me.RepositoryItemCheckedComboBoxEditItems.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCheckedComboBoxEditItems.DataSource = Me.VITEMSFORECASTACCURACYBindingSource
        Me.RepositoryItemCheckedComboBoxEditItems.DisplayMember = "ITEM"
        Me.RepositoryItemCheckedComboBoxEditItems.Name = "RepositoryItemCheckedComboBoxEditItems"
        Me.RepositoryItemCheckedComboBoxEditItems.ValueMember = "ITEM_ID"
        '
        'VITEMSFORECASTACCURACYBindingSource
        '
        Me.VITEMSFORECASTACCURACYBindingSource.DataMember = "V_ITEMS_FORECAST_ACCURACY"
        Me.VITEMSFORECASTACCURACYBindingSource.DataSource = Me.DS_V_ITEMS_FORECAST_ACCURACY
        '
        'DS_V_ITEMS_FORECAST_ACCURACY
        '
        Me.DS_V_ITEMS_FORECAST_ACCURACY.DataSetName = "DS_V_ITEMS_FORECAST_ACCURACY"
        Me.DS_V_ITEMS_FORECAST_ACCURACY.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colunidades_sellin
        '
        Me.colunidades_sellin.Caption = "SellIN(U)"
        Me.colunidades_sellin.DisplayFormat.FormatString = "#.###.###"
        Me.colunidades_sellin.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colunidades_sellin.FieldName = "forecast_unidades_sellin"
        Me.colunidades_sellin.GroupFormat.FormatString = "#.###.###"
        Me.colunidades_sellin.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colunidades_sellin.Name = "colunidades_sellin"
        Me.colunidades_sellin.OptionsColumn.ReadOnly = True
        Me.colunidades_sellin.Visible = True
        Me.colunidades_sellin.VisibleIndex = 2
        Me.colunidades_sellin.Width = 145
        '
        'colunidades_auditoria_ventas
        '
        Me.colunidades_auditoria_ventas.Caption = "SellOut(U)"
        Me.colunidades_auditoria_ventas.DisplayFormat.FormatString = "#.###.###"
        Me.colunidades_auditoria_ventas.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colunidades_auditoria_ventas.FieldName = "forecast_unidades_auditoria_ventas"
        Me.colunidades_auditoria_ventas.GroupFormat.FormatString = "#.###.###"
        Me.colunidades_auditoria_ventas.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colunidades_auditoria_ventas.Name = "colunidades_auditoria_ventas"
        Me.colunidades_auditoria_ventas.OptionsColumn.ReadOnly = True
        Me.colunidades_auditoria_ventas.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "unidades_auditoria_ventas", "Prom={0:0}")})
        Me.colunidades_auditoria_ventas.Visible = True
        Me.colunidades_auditoria_ventas.VisibleIndex = 3
        Me.colunidades_auditoria_ventas.Width = 142
        '
        'colunidades_forecast_p360
        '
        Me.colunidades_forecast_p360.Caption = "Forecast sugerido(U)"
        Me.colunidades_forecast_p360.DisplayFormat.FormatString = "#.###.###"
        Me.colunidades_forecast_p360.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colunidades_forecast_p360.FieldName = "forecast_unidades_sugerido"
        Me.colunidades_forecast_p360.GroupFormat.FormatString = "#.###.###"
        Me.colunidades_forecast_p360.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colunidades_forecast_p360.Name = "colunidades_forecast_p360"
        Me.colunidades_forecast_p360.OptionsColumn.ReadOnly = True
        Me.colunidades_forecast_p360.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "unidades_forecast_p360", "Prom={0:0}")})
        Me.colunidades_forecast_p360.Visible = True
        Me.colunidades_forecast_p360.VisibleIndex = 4
        Me.colunidades_forecast_p360.Width = 164
        '
        'colporcentaje_diferencial
        '
        Me.colporcentaje_diferencial.Caption = "Diferencial (%) [SellIn vs Forecast]"
        Me.colporcentaje_diferencial.ColumnEdit = Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos
        Me.colporcentaje_diferencial.DisplayFormat.FormatString = "p"
        Me.colporcentaje_diferencial.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colporcentaje_diferencial.FieldName = "forecast_diferencial_del_ajustado"
        Me.colporcentaje_diferencial.GroupFormat.FormatString = "p"
        Me.colporcentaje_diferencial.GroupFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colporcentaje_diferencial.Name = "colporcentaje_diferencial"
        Me.colporcentaje_diferencial.OptionsColumn.ReadOnly = True
        Me.colporcentaje_diferencial.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Average, "porcentaje_diferencial", "Prom={0:p}")})
        Me.colporcentaje_diferencial.Visible = True
        Me.colporcentaje_diferencial.VisibleIndex = 6
        Me.colporcentaje_diferencial.Width = 205
        '
        'RepositoryItemTextEditFormatoPorcentajeCumplimientos
        '
        Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos.AutoHeight = False
        Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos.EditFormat.FormatString = "p"
        Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos.Name = "RepositoryItemTextEditFormatoPorcentajeCumplimientos"
        '
        'colforecast_accuracy_valoracion
        '
        Me.colforecast_accuracy_valoracion.Caption = "FAV(Forecast Accuracy Val.)"
        Me.colforecast_accuracy_valoracion.DisplayFormat.FormatString = "n2"
        Me.colforecast_accuracy_valoracion.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colforecast_accuracy_valoracion.FieldName = "forecast_accuracy_valoracion_del_ajustado"
        Me.colforecast_accuracy_valoracion.GroupFormat.FormatString = "n2"
        Me.colforecast_accuracy_valoracion.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colforecast_accuracy_valoracion.Name = "colforecast_accuracy_valoracion"
        Me.colforecast_accuracy_valoracion.OptionsColumn.ReadOnly = True
        Me.colforecast_accuracy_valoracion.Visible = True
        Me.colforecast_accuracy_valoracion.VisibleIndex = 8
        Me.colforecast_accuracy_valoracion.Width = 176
        '
        'coldecil
        '
        Me.coldecil.Caption = "Decil"
        Me.coldecil.FieldName = "forecast_accuracy_decil_del_ajustado"
        Me.coldecil.Name = "coldecil"
        Me.coldecil.OptionsColumn.ReadOnly = True
        Me.coldecil.Width = 47
        '
        'colusuario
        '
        Me.colusuario.FieldName = "usuario"
        Me.colusuario.Name = "colusuario"
        Me.colusuario.OptionsColumn.ReadOnly = True
        Me.colusuario.OptionsEditForm.Caption = "Usuario"
        Me.colusuario.Visible = True
        Me.colusuario.VisibleIndex = 9
        Me.colusuario.Width = 87
        '
        'colforecast_cambiado
        '
        Me.colforecast_cambiado.FieldName = "forecast_cambiado"
        Me.colforecast_cambiado.Name = "colforecast_cambiado"
        '
        'colforecast_excepcion
        '
        Me.colforecast_excepcion.Caption = "¿Excepción?"
        Me.colforecast_excepcion.FieldName = "forecast_excepcion"
        Me.colforecast_excepcion.Name = "colforecast_excepcion"
        Me.colforecast_excepcion.Visible = True
        Me.colforecast_excepcion.VisibleIndex = 1
        Me.colforecast_excepcion.Width = 120
        '
        'colforecast_excepcion_motivo
        '
        Me.colforecast_excepcion_motivo.FieldName = "forecast_excepcion_motivo"
        Me.colforecast_excepcion_motivo.Name = "colforecast_excepcion_motivo"
        Me.colforecast_excepcion_motivo.Width = 66
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.BarButtonItemRefreshData, Me.BarEditItem1, Me.BarEditItem2, Me.BarButtonItemDashboardForecastAccuracy, Me.BarButtonItem5, Me.BarButtonItemSaveData, Me.BarButtonItemCierreBranches})
        Me.RibbonControl1.Location = New System.Drawing.Point(200, 0)
        Me.RibbonControl1.MaxItemId = 10
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.ForecastAccuracy})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageEdit1, Me.RepositoryItemPictureEdit1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1505, 148)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'BarButtonItemRefreshData
        '
        Me.BarButtonItemRefreshData.Caption = "Refrescar Información"
        Me.BarButtonItemRefreshData.Id = 1
        Me.BarButtonItemRefreshData.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemRefreshData.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemRefreshData.Name = "BarButtonItemRefreshData"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Edit = Nothing
        Me.BarEditItem1.Id = 8
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Edit = Nothing
        Me.BarEditItem2.Id = 9
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'BarButtonItemDashboardForecastAccuracy
        '
        Me.BarButtonItemDashboardForecastAccuracy.Caption = "Dashboard Forecast"
        Me.BarButtonItemDashboardForecastAccuracy.Id = 4
        Me.BarButtonItemDashboardForecastAccuracy.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemDashboardForecastAccuracy.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemDashboardForecastAccuracy.Name = "BarButtonItemDashboardForecastAccuracy"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "BarButtonItem5"
        Me.BarButtonItem5.Id = 5
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'BarButtonItemSaveData
        '
        Me.BarButtonItemSaveData.Caption = "Grabar Información"
        Me.BarButtonItemSaveData.Enabled = False
        Me.BarButtonItemSaveData.Id = 6
        Me.BarButtonItemSaveData.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemSaveData.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemSaveData.Name = "BarButtonItemSaveData"
        Me.BarButtonItemSaveData.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItemCierreBranches
        '
        Me.BarButtonItemCierreBranches.Caption = "Cierre Forecast Accuracy"
        Me.BarButtonItemCierreBranches.Id = 7
        Me.BarButtonItemCierreBranches.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItemCierreBranches.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItemCierreBranches.Name = "BarButtonItemCierreBranches"
        '
        'ForecastAccuracy
        '
        Me.ForecastAccuracy.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.ForecastAccuracy.Name = "ForecastAccuracy"
        Me.ForecastAccuracy.Text = "Forecast Accuracy"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemRefreshData)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemDashboardForecastAccuracy)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemSaveData)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItemCierreBranches)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Opciones"
        '
        'RepositoryItemImageEdit1
        '
        Me.RepositoryItemImageEdit1.AutoHeight = False
        Me.RepositoryItemImageEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageEdit1.Name = "RepositoryItemImageEdit1"
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(200, 788)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1505, 23)
        '
        'ToolTipControllerForecastAccuyacy
        '
        Me.ToolTipControllerForecastAccuyacy.ToolTipType = DevExpress.Utils.ToolTipType.SuperTip
        '
        'XtraTabPageSubTabAnaliticaForecastAccuracy
        '
        Me.XtraTabPageSubTabAnaliticaForecastAccuracy.Controls.Add(Me.ChartControlForecastAccuracy)
        Me.XtraTabPageSubTabAnaliticaForecastAccuracy.Name = "XtraTabPageSubTabAnaliticaForecastAccuracy"
        Me.XtraTabPageSubTabAnaliticaForecastAccuracy.Size = New System.Drawing.Size(1497, 552)
        Me.XtraTabPageSubTabAnaliticaForecastAccuracy.Text = "Analítica forecast Accuracy"
        '
        'ChartControlForecastAccuracy
        '
        Me.ChartControlForecastAccuracy.DataSource = Me.VFORECASTACCURACYMETRICSBindingSource
        XyDiagram2.AxisX.DateTimeScaleOptions.MeasureUnit = DevExpress.XtraCharts.DateTimeMeasureUnit.Month
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        XyDiagram2.EnableAxisXScrolling = True
        XyDiagram2.EnableAxisXZooming = True
        XyDiagram2.EnableAxisYScrolling = True
        XyDiagram2.EnableAxisYZooming = True
        Me.ChartControlForecastAccuracy.Diagram = XyDiagram2
        Me.ChartControlForecastAccuracy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControlForecastAccuracy.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Center
        Me.ChartControlForecastAccuracy.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.BottomOutside
        Me.ChartControlForecastAccuracy.Legend.Direction = DevExpress.XtraCharts.LegendDirection.LeftToRight
        Me.ChartControlForecastAccuracy.Legend.HorizontalIndent = 20
        Me.ChartControlForecastAccuracy.Legend.MarkerSize = New System.Drawing.Size(20, 15)
        Me.ChartControlForecastAccuracy.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ChartControlForecastAccuracy.Location = New System.Drawing.Point(0, 0)
        Me.ChartControlForecastAccuracy.Name = "ChartControlForecastAccuracy"
        Series1.ArgumentDataMember = "fecha_ord"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series1.CrosshairLabelPattern = "SellIN: {V:n0} [{A:MMMM/yy}]"
        Series1.DateTimeSummaryOptions.MeasureUnit = DevExpress.XtraCharts.DateTimeMeasureUnit.Month
        Series1.DateTimeSummaryOptions.MeasureUnitMultiplier = 1
        Series1.DateTimeSummaryOptions.SummaryFunction = "SUM([forecast_unidades_sellin])"
        PointSeriesLabel1.Border.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        PointSeriesLabel1.LineVisibility = DevExpress.Utils.DefaultBoolean.[True]
        PointSeriesLabel1.TextPattern = "{V:N0}"
        Series1.Label = PointSeriesLabel1
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series1.Name = "SellIn"
        Series1.SeriesID = 0
        Series1.ValueDataMembersSerializable = "forecast_unidades_sellin"
        SplineSeriesView1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
        SplineSeriesView1.EmptyPointOptions.ProcessPoints = DevExpress.XtraCharts.ProcessEmptyPointsMode.Interpolate
        SplineSeriesView1.LineMarkerOptions.Kind = DevExpress.XtraCharts.MarkerKind.Square
        SplineSeriesView1.LineMarkerOptions.Size = 8
        SplineSeriesView1.LineStyle.Thickness = 3
        SplineSeriesView1.MarkerVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series1.View = SplineSeriesView1
        Series2.ArgumentDataMember = "fecha_ord"
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series2.CrosshairLabelPattern = "SellOut: {V:n0} [{A:MMMM/yy}]"
        Series2.DateTimeSummaryOptions.MeasureUnit = DevExpress.XtraCharts.DateTimeMeasureUnit.Month
        Series2.DateTimeSummaryOptions.MeasureUnitMultiplier = 1
        Series2.DateTimeSummaryOptions.SummaryFunction = "SUM([forecast_unidades_auditoria_ventas])"
        PointSeriesLabel2.TextPattern = "{V:N0}"
        Series2.Label = PointSeriesLabel2
        Series2.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series2.Name = "SellOut"
        Series2.SeriesID = 1
        Series2.ValueDataMembersSerializable = "forecast_unidades_auditoria_ventas"
        SplineSeriesView2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(80, Byte), Integer))
        SplineSeriesView2.EmptyPointOptions.ProcessPoints = DevExpress.XtraCharts.ProcessEmptyPointsMode.Interpolate
        SplineSeriesView2.LineMarkerOptions.Kind = DevExpress.XtraCharts.MarkerKind.Diamond
        SplineSeriesView2.LineMarkerOptions.Size = 8
        SplineSeriesView2.LineStyle.Thickness = 3
        SplineSeriesView2.MarkerVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series2.View = SplineSeriesView2
        Series3.ArgumentDataMember = "fecha_ord"
        Series3.CrosshairLabelPattern = "Forecast sugerido: {V:n0} [{A:MMMM/yy}]"
        Series3.DateTimeSummaryOptions.MeasureUnit = DevExpress.XtraCharts.DateTimeMeasureUnit.Month
        Series3.DateTimeSummaryOptions.MeasureUnitMultiplier = 1
        Series3.DateTimeSummaryOptions.SummaryFunction = "SUM([forecast_unidades_sugerido])"
        PointSeriesLabel3.TextPattern = "{V:N0}"
        Series3.Label = PointSeriesLabel3
        Series3.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series3.Name = "Forecast sugerido"
        Series3.SeriesID = 2
        Series3.ValueDataMembersSerializable = "forecast_unidades_sugerido"
        SplineSeriesView3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(0, Byte), Integer))
        SplineSeriesView3.EmptyPointOptions.ProcessPoints = DevExpress.XtraCharts.ProcessEmptyPointsMode.Interpolate
        SplineSeriesView3.LineMarkerOptions.Kind = DevExpress.XtraCharts.MarkerKind.Triangle
        SplineSeriesView3.LineMarkerOptions.Size = 8
        SplineSeriesView3.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDotDot
        SplineSeriesView3.LineStyle.Thickness = 3
        SplineSeriesView3.MarkerVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series3.View = SplineSeriesView3
        Series4.ArgumentDataMember = "fecha_ord"
        Series4.CrosshairLabelPattern = "Forecast ajustado: {V:n0} [{A:MMMM/yy}]"
        Series4.DateTimeSummaryOptions.MeasureUnit = DevExpress.XtraCharts.DateTimeMeasureUnit.Month
        Series4.DateTimeSummaryOptions.MeasureUnitMultiplier = 1
        Series4.DateTimeSummaryOptions.SummaryFunction = "SUM([forecast_unidades_ajustado])"
        PointSeriesLabel4.Border.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(80, Byte), Integer))
        PointSeriesLabel4.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
        PointSeriesLabel4.TextPattern = "{V:N0}"
        Series4.Label = PointSeriesLabel4
        Series4.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series4.Name = "Forecast ajustado"
        Series4.SeriesID = 3
        Series4.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.[True]
        Series4.ValueDataMembersSerializable = "forecast_unidades_ajustado"
        SplineSeriesView4.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        SplineSeriesView4.EmptyPointOptions.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
        SplineSeriesView4.EmptyPointOptions.ProcessPoints = DevExpress.XtraCharts.ProcessEmptyPointsMode.Interpolate
        SplineSeriesView4.LineMarkerOptions.Kind = DevExpress.XtraCharts.MarkerKind.Star
        SplineSeriesView4.LineMarkerOptions.Size = 12
        SplineSeriesView4.LineStyle.DashStyle = DevExpress.XtraCharts.DashStyle.DashDot
        SplineSeriesView4.LineStyle.Thickness = 3
        SplineSeriesView4.MarkerVisibility = DevExpress.Utils.DefaultBoolean.[True]
        XYSeriesUnwindAnimation1.Duration = System.TimeSpan.Parse("00:00:05.2000000")
        QuinticEasingFunction1.EasingMode = DevExpress.XtraCharts.EasingMode.EaseInOut
        XYSeriesUnwindAnimation1.EasingFunction = QuinticEasingFunction1
        SplineSeriesView4.SeriesAnimation = XYSeriesUnwindAnimation1
        XYMarkerWidenAnimation1.Duration = System.TimeSpan.Parse("00:00:05.2000000")
        SplineSeriesView4.SeriesPointAnimation = XYMarkerWidenAnimation1
        Series4.View = SplineSeriesView4
        Me.ChartControlForecastAccuracy.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2, Series3, Series4}
        Me.ChartControlForecastAccuracy.SeriesTemplate.ArgumentDataMember = "fecha_ord"
        SideBySideBarSeriesView1.EmptyPointOptions.ProcessPoints = DevExpress.XtraCharts.ProcessEmptyPointsMode.Interpolate
        Me.ChartControlForecastAccuracy.SeriesTemplate.View = SideBySideBarSeriesView1
        Me.ChartControlForecastAccuracy.Size = New System.Drawing.Size(1497, 552)
        Me.ChartControlForecastAccuracy.TabIndex = 1
        '
        'VFORECASTACCURACYMETRICSBindingSource
        '
        Me.VFORECASTACCURACYMETRICSBindingSource.DataMember = "V_FORECAST_ACCURACY_METRICS"
        Me.VFORECASTACCURACYMETRICSBindingSource.DataSource = Me.DS_V_FORECAST_ACCURACY_METRICS
        '
        'DS_V_FORECAST_ACCURACY_METRICS
        '
        Me.DS_V_FORECAST_ACCURACY_METRICS.DataSetName = "DS_V_FORECAST_ACCURACY_METRICS"
        Me.DS_V_FORECAST_ACCURACY_METRICS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureEditLogoEmpresaImplementacion
        '
        Me.PictureEditLogoEmpresaImplementacion.EditValue = resources.GetObject("PictureEditLogoEmpresaImplementacion.EditValue")
        Me.PictureEditLogoEmpresaImplementacion.Location = New System.Drawing.Point(1375, 64)
        Me.PictureEditLogoEmpresaImplementacion.Name = "PictureEditLogoEmpresaImplementacion"
        Me.PictureEditLogoEmpresaImplementacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEditLogoEmpresaImplementacion.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.[Auto]
        Me.PictureEditLogoEmpresaImplementacion.Size = New System.Drawing.Size(236, 78)
        Me.PictureEditLogoEmpresaImplementacion.TabIndex = 16
        '
        'AccordionControlForecastAccuracy
        '
        Me.AccordionControlForecastAccuracy.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControlForecastAccuracy.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1})
        Me.AccordionControlForecastAccuracy.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControlForecastAccuracy.Name = "AccordionControlForecastAccuracy"
        Me.AccordionControlForecastAccuracy.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Touch
        Me.AccordionControlForecastAccuracy.Size = New System.Drawing.Size(200, 811)
        Me.AccordionControlForecastAccuracy.TabIndex = 5
        Me.AccordionControlForecastAccuracy.ViewType = DevExpress.XtraBars.Navigation.AccordionControlViewType.HamburgerMenu
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElementLineasNegocio})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Opciones Forecast Accuracy"
        '
        'AccordionControlElementLineasNegocio
        '
        Me.AccordionControlElementLineasNegocio.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlSeparator1})
        Me.AccordionControlElementLineasNegocio.Expanded = True
        Me.AccordionControlElementLineasNegocio.ImageOptions.SvgImage = CType(resources.GetObject("AccordionControlElementLineasNegocio.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.AccordionControlElementLineasNegocio.Name = "AccordionControlElementLineasNegocio"
        Me.AccordionControlElementLineasNegocio.Text = "Lineas negocio"
        '
        'AccordionControlSeparator1
        '
        Me.AccordionControlSeparator1.Height = 15
        Me.AccordionControlSeparator1.Name = "AccordionControlSeparator1"
        '
        'AccordionControlElement3
        '
        Me.AccordionControlElement3.Expanded = True
        Me.AccordionControlElement3.Name = "AccordionControlElement3"
        Me.AccordionControlElement3.Text = "Element3"
        '
        'V_FORECAST_ACCURACY_METRICSTableAdapter
        '
        Me.V_FORECAST_ACCURACY_METRICSTableAdapter.ClearBeforeFill = True
        '
        'AccordionControlSeparator3
        '
        Me.AccordionControlSeparator3.Height = 50
        Me.AccordionControlSeparator3.Name = "AccordionControlSeparator3"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "RibbonPage2"
        '
        'AccordionControlSeparator5
        '
        Me.AccordionControlSeparator5.Height = 15
        Me.AccordionControlSeparator5.Name = "AccordionControlSeparator5"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(835, 72)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl1.TabIndex = 24
        Me.LabelControl1.Text = "Seleccionar el Ítem:"
        '
        'V_ITEMS_FORECAST_ACCURACYTableAdapter
        '
        Me.V_ITEMS_FORECAST_ACCURACYTableAdapter.ClearBeforeFill = True
        '
        'T_FORECAST_ACCURACY_METRICSTableAdapter
        '
        Me.T_FORECAST_ACCURACY_METRICSTableAdapter.ClearBeforeFill = True
        '
        'SpreadsheetBarController1
        '
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem1)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem2)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem3)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem1)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem2)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem3)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem4)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem5)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem6)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem7)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem8)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonGalleryDropDownItem9)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem4)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem5)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem6)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem7)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem8)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem9)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem10)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem11)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem12)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem13)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem14)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem15)
        Me.SpreadsheetBarController1.BarItems.Add(Me.SpreadsheetCommandBarButtonItem16)
        Me.SpreadsheetBarController1.Control = Me.SpreadsheetControlForecastAccuracyAjustes
        '
        'CheckedComboBoxEditItems
        '
        Me.CheckedComboBoxEditItems.EditValue = ""
        Me.CheckedComboBoxEditItems.Location = New System.Drawing.Point(597, 91)
        Me.CheckedComboBoxEditItems.MenuManager = Me.RibbonControl1
        Me.CheckedComboBoxEditItems.Name = "CheckedComboBoxEditItems"
        Me.CheckedComboBoxEditItems.Properties.AllowDropDownWhenReadOnly = DevExpress.Utils.DefaultBoolean.[True]
        Me.CheckedComboBoxEditItems.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckedComboBoxEditItems.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.CheckedComboBoxEditItems.Properties.Appearance.Options.UseFont = True
        Me.CheckedComboBoxEditItems.Properties.Appearance.Options.UseForeColor = True
        Me.CheckedComboBoxEditItems.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CheckedComboBoxEditItems.Properties.DataSource = Me.VITEMSFORECASTACCURACYBindingSource1
        Me.CheckedComboBoxEditItems.Properties.DisplayMember = "ITEM"
        Me.CheckedComboBoxEditItems.Properties.IncrementalSearch = True
        Me.CheckedComboBoxEditItems.Properties.NullText = "[Vacío]"
        Me.CheckedComboBoxEditItems.Properties.ValueMember = "ITEM_ID"
        Me.CheckedComboBoxEditItems.Size = New System.Drawing.Size(618, 20)
        Me.CheckedComboBoxEditItems.TabIndex = 23
        '
        'VITEMSFORECASTACCURACYBindingSource1
        '
        Me.VITEMSFORECASTACCURACYBindingSource1.DataMember = "V_ITEMS_FORECAST_ACCURACY"
        Me.VITEMSFORECASTACCURACYBindingSource1.DataSource = Me.DS_V_ITEMS_FORECAST_ACCURACY
        '
        'frmAjustesForecastAccuracy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1705, 811)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.PictureEditLogoEmpresaImplementacion)
        Me.Controls.Add(Me.FluentDesignFormContainer1)
        Me.Controls.Add(Me.CheckedComboBoxEditItems)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.AccordionControlForecastAccuracy)
        Me.Name = "frmAjustesForecastAccuracy"
        Me.NavigationControl = Me.AccordionControlForecastAccuracy
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Módulo de Forecast Accuracy"
        CType(Me.RepositoryItemCheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FluentDesignFormContainer1.ResumeLayout(False)
        CType(Me.SplitContainerControl1.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1.Panel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.XtraTabControlForecastAccuraccy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControlForecastAccuraccy.ResumeLayout(False)
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoExcel.ResumeLayout(False)
        Me.XtraTabPageSubTabAjustesForecastAccuracyFormatoDB.ResumeLayout(False)
        CType(Me.GridControlForecastAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TFORECASTACCURACYMETRICSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_T_FORECAST_ACCURACY_METRICS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewForecastAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEditFecha.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEditFecha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckedComboBoxEditItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VITEMSFORECASTACCURACYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_ITEMS_FORECAST_ACCURACY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEditFormatoPorcentajeCumplimientos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPageSubTabAnaliticaForecastAccuracy.ResumeLayout(False)
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControlForecastAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFORECASTACCURACYMETRICSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_V_FORECAST_ACCURACY_METRICS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEditLogoEmpresaImplementacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccordionControlForecastAccuracy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpreadsheetBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedComboBoxEditItems.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VITEMSFORECASTACCURACYBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
