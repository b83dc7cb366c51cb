' Plain stand-in for DevExpress (DevExpress.XtraEditors): input box and list draw arguments, not the vendor's product.
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors

    Public Class XtraInputBoxArgs
        Public Sub New()
        End Sub
        Public Sub New(owner As IWin32Window, prompt As String, caption As String, defaultResponse As Object)
            Me.Owner = owner : Me.Prompt = prompt : Me.Caption = caption : Me.DefaultResponse = defaultResponse
        End Sub
        Public Property Owner As IWin32Window
        Public Property Caption As String = ""
        Public Property Prompt As String = ""
        Public Property DefaultResponse As Object
        ''' <summary>
        ''' DefaultButtonIndex is only stored; in this stub, OK is the accept button unless the
        ''' editor is a multiline text box, whereas DevExpress makes the button at that index the
        ''' default.
        ''' </summary>
        Public Property DefaultButtonIndex As Integer
        Public Property Editor As Control
    End Class

    ''' <summary>A dialog with a prompt, an editor and OK / Cancel; returns the editor's value, or Nothing when cancelled.</summary>
    Public NotInheritable Class XtraInputBox
        Public Shared Function Show(prompt As String, title As String, defaultResponse As String) As String
            Dim r = Show(New XtraInputBoxArgs(Nothing, prompt, title, defaultResponse))
            Return If(r Is Nothing, Nothing, Convert.ToString(r))
        End Function

        Public Shared Function Show(args As XtraInputBoxArgs) As Object
            Using f As New Form With {.Text = args.Caption, .FormBorderStyle = FormBorderStyle.FixedDialog, .StartPosition = FormStartPosition.CenterParent,
                                      .MinimizeBox = False, .MaximizeBox = False, .ShowInTaskbar = False, .ClientSize = New Size(420, 200)}
                Dim lbl As New Label With {.Text = args.Prompt, .Dock = DockStyle.Top, .Height = 40, .Padding = New Padding(8)}
                Dim ed = If(args.Editor, New TextEdit())
                ed.Dock = DockStyle.Fill
                Dim p = ed.GetType().GetProperty("EditValue")
                If args.DefaultResponse IsNot Nothing AndAlso p IsNot Nothing Then p.SetValue(ed, args.DefaultResponse)
                Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
                Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel}
                Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
                buttons.Controls.AddRange(New Control() {cancel, ok})
                Dim host As New Panel With {.Dock = DockStyle.Fill, .Padding = New Padding(8)}
                host.Controls.Add(ed)
                f.Controls.Add(host)
                f.Controls.Add(buttons)
                f.Controls.Add(lbl)
                f.AcceptButton = If(TypeOf ed Is TextBoxBase AndAlso DirectCast(ed, TextBoxBase).Multiline, Nothing, ok)
                f.CancelButton = cancel
                If f.ShowDialog(args.Owner) <> DialogResult.OK Then Return Nothing
                If p IsNot Nothing Then Return p.GetValue(ed)
                Return ed.Text
            End Using
        End Function
    End Class

    Public Class ListBoxDrawItemEventArgs
        Inherits EventArgs
        Public Sub New(graphics As Graphics, appearance As AppearanceObject, bounds As Rectangle, item As Object, index As Integer, state As DrawItemState)
            Me.Graphics = graphics : Me.Appearance = appearance : Me.Bounds = bounds : Me.Item = item : Me.Index = index : Me.State = state
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Item As Object
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As DrawItemState
        Public Property Handled As Boolean
    End Class


End Namespace
