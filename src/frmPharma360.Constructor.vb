' Prepares the main form when it is created. The constructor first sets layout XML file names,
' caption image file names and an "Update" mode, and clears the list and image fields. It then
' builds the designer controls and sets the window title from assembly metadata.
Imports System
Imports System.Collections.Generic
Imports DevExpress.Office.Utils
Imports DevExpress.XtraBars
Imports Pharma360.Module_Funciones_Publicas_Minimo
Imports Pharma360.My.Resources
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraPivotGrid.Data
Imports Pharma360.Module_ClasesP360
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.Dashboard.Win

Imports Pharma360.Module_APIs_P360.ApiMotorESRI
Imports DevExpress.Utils
Imports System.Windows.Forms
Imports System.Data.SqlClient

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.DataAccess.Native
Imports System.Drawing
Imports DevExpress.XtraRichEdit.Model
Imports System.Net.Http
Imports Newtonsoft.Json
Imports DevExpress.Data.DataSourceBrowser

Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Printing
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Win

Partial Public Class frmPharma360
    ''' <summary>
    ''' Both indexes start at -1, which is outside any valid zero-based row or column index.
    ''' </summary>
    Private _highlightRowIndex As Integer = -1
    Private _highlightColumnIndex As Integer = -1
    ''' <summary>
    ''' FromArgb with three arguments gives an opaque light green.
    ''' </summary>
    Private _highlightBackColor As Color = Color.FromArgb(200, 255, 200)
    Dim oRedimensionarP360 As New Module_ClasesP360.RedimensionarP360
    Dim v_anioFicheroMedico As String = String.Empty
    Dim v_mesFicheroMedico As String = String.Empty

    Public Sub New()
        ' These fields are assigned before InitializeComponent runs, so they already hold these
        ' values while the controls are built.
        pathdefaultXML = "DefaultLayout.xml"
        pathSingleRecordXML = "SingleRecordLayout.xml"
        pathCustomCardCaptionImage = "record.png"
        pathCustomFieldCaptionImage = "notes.png"
        pathContactInfoCaptionImage = "contact-info.png"
        Mode = "Update"
        list = Nothing
        imgRecord = Nothing
        imgFieldNotes = Nothing
        imgContactInfo = Nothing
        InitializeComponent()
        Dim oAssemblyInfo As New AssemblyInfo()
        ' This runs after InitializeComponent, so the assembly title replaces any caption the
        ' designer gave the form.
        Me.Text = oAssemblyInfo.Title
    End Sub
End Class
