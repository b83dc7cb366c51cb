' Plain stand-in for DevExpress (DevExpress.XtraBars.Docking2010.Views): docking view styles, not the vendor's product.
Namespace DevExpress.XtraBars.Docking2010.Views

    Public Enum DockingViewStyle
        [Default] = 0
        Classic = 1
        Light = 2
    End Enum

End Namespace
