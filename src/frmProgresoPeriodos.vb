' Shows an always-on-top tool window that lists named periods, each with a status icon for
' pending, processing, succeeded or failed. Callers fill the list once with Inicializar, then
' report each period through SetProcesando, SetOk or SetFallido. All three share one private
' method that finds the matching row, swaps its icon and selects it. Calls from other threads are
' sent back to the UI thread first.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils

Public Class frmProgresoPeriodos
    Inherits XtraForm

    Private ReadOnly lst As New ImageListBoxControl()
    Private ReadOnly imgs As New ImageCollection()

    ''' <summary>
    ''' Each index is the position its icon received when added to imgs in the constructor, and rows
    ''' store only that index.
    ''' </summary>
    Private imgPendiente As Integer
    Private imgProcesando As Integer
    Private imgOk As Integer
    Private imgFallido As Integer

    Public Sub New()
        Me.Text = "Progreso de carga"
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.Manual
        Me.TopMost = True
        Me.Width = 340
        Me.Height = 420
        Me.ShowInTaskbar = False

        imgs.ImageSize = New Size(16, 16)
        imgPendiente = imgs.Images.Add(DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/clock_16x16.png"))
        imgProcesando = imgs.Images.Add(DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/refresh_16x16.png"))
        imgOk = imgs.Images.Add(DevExpress.Images.ImageResourceCache.Default.GetImage("images/actions/apply_16x16.png"))
        imgFallido = imgs.Images.Add(DevExpress.Images.ImageResourceCache.Default.GetImage("images/status/error_16x16.png"))

        Dim header As New PanelControl With {.Dock = DockStyle.Top, .Height = 52}
        Dim lbl As New LabelControl With {
            .Dock = DockStyle.Fill,
            .Text = "Ejecución por período"
        }
        lbl.Appearance.Font = New System.Drawing.Font("Segoe UI", 10, FontStyle.Bold)
        lbl.Padding = New Padding(12, 14, 12, 8)
        header.Controls.Add(lbl)

        lst.Dock = DockStyle.Fill
        lst.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        lst.Dock = DockStyle.Fill
        lst.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        lst.ImageList = imgs
        lst.HotTrackItems = True
        lst.SelectionMode = System.Windows.Forms.SelectionMode.One
        lst.BorderStyle = BorderStyles.NoBorder
        lst.ShowFocusRect = False

        lst.BorderStyle = BorderStyles.NoBorder
        lst.ShowFocusRect = False

        ' The header is added last so it docks to the top first, leaving the rest to the filled
        ' list; reversing the order would let the list cover the header.
        Me.Controls.Add(lst)
        Me.Controls.Add(header)
    End Sub

    Public Sub Inicializar(periodos As IEnumerable(Of String))
        ' Clearing first means a second call replaces all rows. Finally resumes painting even if
        ' enumerating periodos throws.
        lst.Items.BeginUpdate()
        Try
            lst.Items.Clear()
            For Each p In periodos
                lst.Items.Add(New ImageListBoxItem(p, imgPendiente))
            Next
        Finally
            lst.Items.EndUpdate()
        End Try
    End Sub

    Public Sub SetProcesando(periodo As String)
        SetEstado(periodo, imgProcesando)
    End Sub
    Public Sub SetOk(periodo As String)
        SetEstado(periodo, imgOk)
    End Sub
    Public Sub SetFallido(periodo As String)
        SetEstado(periodo, imgFallido)
    End Sub

    Private Sub SetEstado(periodo As String, imgIndex As Integer)
        If Me.IsDisposed Then Return
        If Me.InvokeRequired Then
            ' BeginInvoke queues this same call on the UI thread without blocking the worker.
            Me.BeginInvoke(New Action(Of String, Integer)(AddressOf SetEstado), periodo, imgIndex)
            Return
        End If

        ' Only the first case-insensitive match changes: with rows "a" and "A", SetOk("A") marks
        ' only "a". An unknown period changes nothing.
        For i As Integer = 0 To lst.Items.Count - 1
            Dim it = lst.Items(i)
            If it IsNot Nothing AndAlso it.Value.ToString().Equals(periodo, StringComparison.OrdinalIgnoreCase) Then
                it.ImageIndex = imgIndex
                lst.SelectedIndex = i
                Exit For
            End If
        Next

        lst.Refresh()
        ' DoEvents lets the icon change paint even when the caller's work runs on the UI thread.
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Class
