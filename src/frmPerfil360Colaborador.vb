' Holds designer-declared DevExpress repository editors and private form state: name, function
' code and type code pairs for an origin and a destination, and a year and month for each of six
' data sets.
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraWizard
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPerfil360Colaborador
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Repository items are editor templates that grid columns can share; WithEvents allows Handles
    ''' clauses on their events.
    ''' </summary>
    Friend WithEvents RepositoryItemPictureEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents RepositoryItemImageComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents RepositoryItemImageEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemImageEdit
    Friend WithEvents RepositoryItemPopupGalleryEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPopupGalleryEdit

    ''' <summary>
    ''' Origin and destination values sit side by side; until assigned, the Integer fields read 0
    ''' and the String fields Nothing.
    ''' </summary>
    Private v_NombreColaboradoroSupervisorOrigen As String
    Private v_NombreColaboradoroSupervisorDestino As String
    Private v_CodFuncionColaboradoroSupervisorOrigen As Integer
    Private v_CodFuncionColaboradoroSupervisorDestino As Integer
    Private v_CodTipoColaboradoroSupervisorOrigen As Integer
    Private v_CodTipoColaboradoroSupervisorDestino As Integer

    ''' <summary>
    ''' Each data set keeps its own year, set independently of the others.
    ''' </summary>
    Private v_anioSegmentosCompetitivos As Integer
    Private v_anioZonasVisita As Integer
    Private v_anioPesosRepresentacion As Integer
    Private v_anioPesosComisiones As Integer
    Private v_anioFicheroMedico As Integer
    Private v_anioBricks As Integer

    ''' <summary>
    ''' Months are held as Strings, unlike the Integer years, and each matches the year field with
    ''' the same suffix.
    ''' </summary>
    Private v_mesSegmentosCompetitivos As String
    Private v_mesZonasVisita As String
    Private v_mesPesosRepresentacion As String
    Private v_mesPesosComisiones As String
    Private v_mesFicheroMedico As String
    Private v_mesBricks As String

End Class
