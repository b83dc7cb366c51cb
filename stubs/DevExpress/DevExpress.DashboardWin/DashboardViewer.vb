' Plain stand-in for DevExpress (DashboardWin): not the vendor's product.
' The dashboard viewer shows the dashboard it is given plainly: its title, then each item with
' the rows its SQL data source returns (connection from ConfigureDataConnection, procedure
' parameters from the dashboard's parameters).
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.DashboardCommon
Imports DevExpress.DataAccess.Sql

Namespace DevExpress.DashboardWin

    ''' <summary>
    ''' Shows a dashboard as plain WinForms controls: setting Dashboard, SetDashboardState or
    ''' ReloadData rebuilds one scrolling panel with the title, fills each SQL source after
    ''' ConfigureDataConnection, and then lists each item as a caption, a line chart for chart items
    ''' and a read-only grid of its data; unlike DevExpress, no item gets its real interactive
    ''' control.
    ''' </summary>
    Public Class SetInitialDashboardStateEventArgs
        Inherits EventArgs
        Public Property InitialState As DashboardState
    End Class

    Public Class DashboardItemControlEventArgs
        Inherits EventArgs
        Public Sub New(itemName As String, chart As Global.DevExpress.XtraCharts.ChartControl)
            DashboardItemName = itemName
            ChartControl = chart
        End Sub
        Public ReadOnly Property DashboardItemName As String
        Public ReadOnly Property ChartControl As Global.DevExpress.XtraCharts.ChartControl
    End Class

    Public Delegate Sub SetInitialDashboardStateEventHandler(sender As Object, e As SetInitialDashboardStateEventArgs)
    Public Delegate Sub DashboardItemControlCreatedEventHandler(sender As Object, e As DashboardItemControlEventArgs)

    Public Class DashboardViewer
        Inherits UserControl
        Implements ISupportInitialize

        Private _dashboard As Dashboard
        Private _state As DashboardState
        Private _initialized As Boolean
        Private ReadOnly _panel As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False}

        Public Sub New()
            Controls.Add(_panel)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Appearance As New Global.DevExpress.Utils.AppearanceObject()
        ''' <summary>
        ''' Only stored here; in DevExpress this switches the viewer to asynchronous data
        ''' processing.
        ''' </summary>
        Public Property AsyncMode As Boolean
        ''' <summary>
        ''' Only stored here; the DevExpress viewer loads the dashboard this names.
        ''' </summary>
        Public Property DashboardSource As Object

        Public Event ConfigureDataConnection As DashboardConfigureDataConnectionEventHandler
        Public Event Initialized As EventHandler
        Public Event SetInitialDashboardState As SetInitialDashboardStateEventHandler
        Public Event DashboardItemControlUpdated As DashboardItemControlCreatedEventHandler
        Public Event DashboardItemControlCreated As DashboardItemControlCreatedEventHandler

        Public Property Dashboard As Dashboard
            Get
                Return _dashboard
            End Get
            Set(value As Dashboard)
                _dashboard = value
                Dim e As New SetInitialDashboardStateEventArgs()
                RaiseEvent SetInitialDashboardState(Me, e)
                If e.InitialState IsNot Nothing Then _state = e.InitialState
                ShowDashboard()
                If Not _initialized Then
                    _initialized = True
                    RaiseEvent Initialized(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Gives an empty new state when none was set, rather than the state the user built by
        ''' interacting with the items as DevExpress does.
        ''' </summary>
        Public Function GetDashboardState() As DashboardState
            Return If(_state, New DashboardState())
        End Function

        Public Sub SetDashboardState(state As DashboardState)
            _state = state
            ShowDashboard()
        End Sub

        Public Sub ReloadData()
            ShowDashboard()
        End Sub

        Private Function ParameterValue(name As String) As Object
            Dim p = _dashboard.Parameters.FirstOrDefault(Function(x) x.Name = name)
            Return If(p Is Nothing, Nothing, p.Value)
        End Function

        ''' <summary>Lays out the title and one block per item with its data.</summary>
        Private Sub ShowDashboard()
            _panel.SuspendLayout()
            _panel.Controls.Clear()
            If _dashboard Is Nothing Then
                _panel.ResumeLayout()
                Return
            End If
            Dim w As Integer = Math.Max(300, ClientSize.Width - 30)
            _panel.Controls.Add(New Label() With {.Text = If(_dashboard.Title.Text, ""), .AutoSize = True, .Font = New Font(Font.FontFamily, 14, FontStyle.Bold)})
            For Each ds In _dashboard.DataSources.OfType(Of SqlDataSource)()
                Try
                    Dim e As New DashboardConfigureDataConnectionEventArgs(ds.Name, ds.ConnectionName, ds.ConnectionParameters)
                    RaiseEvent ConfigureDataConnection(Me, e)
                    ds.ConnectionParameters = e.ConnectionParameters
                    ds.Fill(AddressOf ParameterValue)
                Catch ex As Exception
                    _panel.Controls.Add(New Label() With {.Text = ds.Name & ": " & ex.Message, .AutoSize = True, .ForeColor = Color.DarkRed})
                End Try
            Next
            For Each item In _dashboard.Items
                Dim caption As String = If(String.IsNullOrEmpty(item.Name), item.ComponentName, item.Name)
                Dim st = GetDashboardState().Items.FirstOrDefault(Function(s) s.Name = item.ComponentName)
                If st IsNot Nothing AndAlso st.RangeFilterState IsNot Nothing Then caption &= " (" & st.RangeFilterState.PeriodName & ")"
                _panel.Controls.Add(New Label() With {.Text = caption, .AutoSize = True, .Font = New Font(Font, FontStyle.Bold), .Margin = New Padding(3, 12, 3, 3)})
                Dim table As DataTable = Nothing
                Dim sds = TryCast(item.DataSource, SqlDataSource)
                If sds IsNot Nothing AndAlso sds.Result.Tables.Count > 0 Then
                    table = If(item.DataMember IsNot Nothing AndAlso sds.Result.Tables.Contains(item.DataMember), sds.Result.Tables(item.DataMember), sds.Result.Tables(0))
                End If
                If TypeOf item Is ChartDashboardItem Then
                    Try
                        Dim chart As New Global.DevExpress.XtraCharts.ChartControl()
                        Dim ci = CType(item, ChartDashboardItem)
                        If table IsNot Nothing AndAlso ci.Arguments.Count > 0 Then
                            For Each m In ci.Values
                                chart.Series.Add(New Global.DevExpress.XtraCharts.Series(m.DataMember, Global.DevExpress.XtraCharts.ViewType.Line) With {.ArgumentDataMember = ci.Arguments(0).DataMember, .ValueDataMembersSerializable = m.DataMember})
                            Next
                            chart.DataSource = table
                        End If
                        Dim ctl = TryCast(CObj(chart), Control)
                        If ctl IsNot Nothing Then
                            ctl.Size = New Size(w, 250)
                            _panel.Controls.Add(ctl)
                        End If
                        ' Raised here only for chart items, while DevExpress raises it for the
                        ' control of each item.
                        RaiseEvent DashboardItemControlCreated(Me, New DashboardItemControlEventArgs(item.ComponentName, chart))
                        RaiseEvent DashboardItemControlUpdated(Me, New DashboardItemControlEventArgs(item.ComponentName, chart))
                    Catch
                    End Try
                End If
                If table IsNot Nothing Then
                    Dim view As New DataView(table)
                    Dim cols = item.DataMembers.Where(Function(c) table.Columns.Contains(c)).Distinct().ToList()
                    Dim shown As DataTable = If(cols.Count > 0, view.ToTable(False, cols.ToArray()), table)
                    _panel.Controls.Add(New DataGridView() With {.DataSource = shown, .Width = w, .Height = Math.Min(300, 40 + 22 * shown.Rows.Count), .ReadOnly = True, .AllowUserToAddRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells})
                End If
            Next
            _panel.ResumeLayout()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Designer: shows the dashboard like the viewer does.</summary>
    Public Class DashboardDesigner
        Inherits DashboardViewer
        Public Property MenuManager As Object
        ''' <summary>
        ''' Builds no ribbon here; in DevExpress it creates the designer's ribbon and its items.
        ''' </summary>
        Public Sub CreateRibbon()
        End Sub
        Public Sub LoadDashboard(fileName As String)
            Dim d As New Dashboard()
            d.LoadFromXml(fileName)
            Dashboard = d
        End Sub
    End Class

End Namespace
