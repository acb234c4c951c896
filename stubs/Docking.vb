' Stand-in for the docking library Crom.Controls.Docking, which no package registry serves.
' It holds only what Form1 and its designer call: forms docked in panes at the container's
' edges, auto-hide tabs, a caption with a close button and a right-click menu request.
Imports System.ComponentModel

Namespace Crom.Controls.Docking

    ''' <summary>Edges a form may be docked to. The stand-in docks a form where it is told.</summary>
    <Flags()> Public Enum zAllowedDock
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
        Fill = 16
    End Enum

    Public Enum zDockMode
        Outer = 0
        Inner = 1
    End Enum

    Public Class DockableFormClosingEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class FormContextMenuEventArgs
        Inherits EventArgs
        Public ReadOnly Form As Form
        Public ReadOnly MenuLocation As Point
        Public Sub New(ByVal form As Form, ByVal menuLocation As Point)
            Me.Form = form
            Me.MenuLocation = menuLocation
        End Sub
    End Class

    ''' <summary>A form added to a DockContainer, with its pane and, when auto-hidden, its tab.</summary>
    Public Class DockableFormInfo
        Friend ReadOnly Form As Form
        Friend ReadOnly Pane As New Panel
        Friend Tab As Button
        Friend Sub New(ByVal form As Form)
            Me.Form = form
        End Sub
    End Class

    Public Class DockContainer
        Inherits Panel

        Public Event FormClosing(ByVal sender As Object, ByVal e As DockableFormClosingEventArgs)
        Public Event ShowContextMenu(ByVal sender As Object, ByVal e As FormContextMenuEventArgs)

        Private ReadOnly tabStrips As New Dictionary(Of DockStyle, FlowLayoutPanel)
        Private ReadOnly infos As New List(Of DockableFormInfo)

        ''' <summary>Takes the form in as a child inside a pane with a caption; DockForm places it.</summary>
        Public Function Add(ByVal form As Form, ByVal allowedDock As zAllowedDock, ByVal id As Guid) As DockableFormInfo
            Dim info As New DockableFormInfo(form)
            Dim caption As New Label With {.Text = form.Text, .Dock = DockStyle.Top, .Height = 20, _
                .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText, _
                .TextAlign = ContentAlignment.MiddleLeft}
            Dim closeButton As New Button With {.Text = "x", .Dock = DockStyle.Right, .Width = 20, _
                .BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText, .Font = New Font(Font.FontFamily, 6.0!)}
            caption.Controls.Add(closeButton)
            AddHandler closeButton.Click, Sub() CloseForm(info)
            AddHandler caption.MouseUp, _
                Sub(s As Object, e As MouseEventArgs)
                    If e.Button = MouseButtons.Right Then
                        RaiseEvent ShowContextMenu(Me, New FormContextMenuEventArgs(form, _
                            form.PointToClient(caption.PointToScreen(e.Location))))
                    End If
                End Sub
            form.TopLevel = False
            form.FormBorderStyle = FormBorderStyle.None
            form.Dock = DockStyle.Fill
            info.Pane.Size = form.Size
            info.Pane.Controls.Add(form)
            info.Pane.Controls.Add(caption)
            form.Show()
            infos.Add(info)
            Return info
        End Function

        Public Sub DockForm(ByVal info As DockableFormInfo, ByVal dock As DockStyle, ByVal mode As zDockMode)
            info.Pane.Dock = dock
            Controls.Add(info.Pane)
            If dock = DockStyle.Fill Then info.Pane.BringToFront()
            For Each strip As FlowLayoutPanel In tabStrips.Values
                strip.SendToBack()
            Next
        End Sub

        ''' <summary>Folds the pane to a tab on its edge; a click on the tab opens or folds it.</summary>
        Public Sub SetAutoHide(ByVal info As DockableFormInfo, ByVal autoHide As Boolean)
            If Not autoHide OrElse info.Tab IsNot Nothing Then Exit Sub
            Dim edge As DockStyle = info.Pane.Dock
            If Not tabStrips.ContainsKey(edge) Then
                Dim vertical As Boolean = (edge = DockStyle.Left OrElse edge = DockStyle.Right)
                Dim strip As New FlowLayoutPanel With {.Dock = edge, .AutoSize = True, _
                    .FlowDirection = If(vertical, FlowDirection.TopDown, FlowDirection.LeftToRight), _
                    .WrapContents = False, .BackColor = SystemColors.Control}
                tabStrips(edge) = strip
                Controls.Add(strip)
                strip.SendToBack()
            End If
            info.Tab = New Button With {.Text = info.Form.Text, .AutoSize = True, .Margin = New Padding(1)}
            AddHandler info.Tab.Click, Sub() ToggleAutoHidden(info)
            tabStrips(edge).Controls.Add(info.Tab)
            info.Pane.Visible = False
        End Sub

        Private Sub ToggleAutoHidden(ByVal info As DockableFormInfo)
            Dim open As Boolean = Not info.Pane.Visible
            For Each other As DockableFormInfo In infos
                If other.Tab IsNot Nothing AndAlso other.Pane.Dock = info.Pane.Dock Then other.Pane.Visible = False
            Next
            info.Pane.Visible = open
        End Sub

        ''' <summary>Asks FormClosing first; the form is removed only when no handler cancels.</summary>
        Private Sub CloseForm(ByVal info As DockableFormInfo)
            Dim e As New DockableFormClosingEventArgs
            RaiseEvent FormClosing(Me, e)
            If e.Cancel Then Exit Sub
            Controls.Remove(info.Pane)
            If info.Tab IsNot Nothing Then info.Tab.Parent.Controls.Remove(info.Tab)
            infos.Remove(info)
        End Sub
    End Class

End Namespace
