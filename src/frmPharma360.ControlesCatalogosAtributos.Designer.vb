Imports DevExpress.Data.Mask
Imports DevExpress.XtraPrinting

Partial Class frmPharma360
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents layoutViewField_LayoutViewColumn2 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn3 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn1_1 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn1_3 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn2_3 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents LayoutViewCard1 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleSeparator3 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents EmptySpaceItem13 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem15 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents item13 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents item15 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleSeparator5 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents SimpleSeparator6 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents SimpleSeparator7 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents SimpleSeparator10 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleSeparator8 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents SimpleSeparator9 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem14 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem17 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem20 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem21 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem18 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem19 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem23 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem27 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem28 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleLabelItem4 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents EmptySpaceItem24 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TcatalogosBindingSource_CLI_ATRIBUTO1 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TcatalogosBindingSource_CLI_ATRIBUTO2 As System.Windows.Forms.BindingSource
    Friend WithEvents TcatalogosBindingSource_CLI_ATRIBUTO3 As System.Windows.Forms.BindingSource
    Friend WithEvents TcatalogosBindingSource_CLI_ATRIBUTO4 As System.Windows.Forms.BindingSource
    Friend WithEvents TcatalogosBindingSource_ITEM_ATRIBUTO1 As System.Windows.Forms.BindingSource
    Friend WithEvents TcatalogosBindingSource_ITEM_ATRIBUTO2 As System.Windows.Forms.BindingSource
    Friend WithEvents TcatalogosBindingSource_ITEM_ATRIBUTO3 As System.Windows.Forms.BindingSource
    Friend WithEvents TcatalogosBindingSource_ITEM_ATRIBUTO4 As System.Windows.Forms.BindingSource
    Friend WithEvents TcatalogosBindingSource_POBL_CODDISTRITO As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemCheckedComboBoxEditItemAtributo1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemComboBox14 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemCheckedComboBoxEditItemAtributo2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEditItemAtributo3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEditItemAtributo4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEditClientesAtributo1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEditClientesAtributo2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEditClientesAtributo3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEditClientesAtributo4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_MARCA As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_Itemfamilia1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_Itemfamilia2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_Itemfamilia3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_ItemCategoria As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents TcatalogosBindingSource_ITEM_CATEGORIA As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryItemCheckedComboBoxEdit_CodDistrito As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents btnRefrescarInformacionProcesos As System.Windows.Forms.Button
End Class
