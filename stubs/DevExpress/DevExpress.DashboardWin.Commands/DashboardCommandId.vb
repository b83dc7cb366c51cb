' Plain stand-in for DevExpress (DashboardWin.Commands): not the vendor's product.

Namespace DevExpress.DashboardWin.Commands

    Public Enum DashboardCommandId
        None
        NewDashboard
        OpenDashboard
        SaveDashboard
        SaveAsDashboard
    End Enum

End Namespace
