' On load, the project's child forms are created, stored in ProjForms under string keys and added
' to the docking container. The project-name form docks on the left and the rest dock on the right
' as auto-hide panels. Closing a docked form is always cancelled, so each form lives for the whole
' session. The create command checks DS for unsaved edits, adds one empty ProjectData row and
' enables the project form.
Imports Crom.Controls.Docking

Public Class Form1

    ''' <summary>
    ''' ShowContextMenu sets this to the event sender. It is declared without a type, so it is
    ''' Object.
    ''' </summary>
    Dim currentForm = Nothing

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'Присоединяем все формы проекта по ключу
        ProjForms.Add(New ProjectForm, "Форма названия проекта")
        ' These keys must match the lookups below and in the create handler exactly, so renaming a
        ' key means changing every lookup.
        ProjForms.Add(New GroupParam, "Форма свойств группы")
        ProjForms.Add(New CategoryParam, "Форма свойств категории")
        ProjForms.Add(New Address, "Address")
        'Отправляем некоторые формы на относительно встроенное окно (DockContainer):
        Dim f As DockableFormInfo = DockContainer1.Add(ProjForms("Форма названия проекта"), CType(10, zAllowedDock), Guid.NewGuid())
        Dim f3 As DockableFormInfo = DockContainer1.Add(ProjForms("Форма свойств группы"), CType(10, zAllowedDock), Guid.NewGuid())
        ' Only the project-name form goes left and is not auto-hidden, so it stays pinned while
        ' the right-hand panels collapse.
        DockContainer1.DockForm(f, DockStyle.Left, CType(1, zDockMode))
        DockContainer1.DockForm(f3, DockStyle.Right, CType(1, zDockMode))
        DockContainer1.SetAutoHide(f3, True)
        Dim f4 As DockableFormInfo = DockContainer1.Add(ProjForms("Форма свойств категории"), CType(10, zAllowedDock), Guid.NewGuid())
        DockContainer1.DockForm(f4, DockStyle.Right, CType(1, zDockMode))
        DockContainer1.SetAutoHide(f4, True)
        Dim f5 As DockableFormInfo = DockContainer1.Add(ProjForms("Address"), CType(10, zAllowedDock), Guid.NewGuid())
        DockContainer1.DockForm(f5, DockStyle.Right, CType(1, zDockMode))
        DockContainer1.SetAutoHide(f5, True)

        ' Contact and Alert follow the same pattern: register by key, add to the container, dock
        ' right and auto-hide.
        ProjForms.Add(New Contact, "Contact")
        Dim f6 As DockableFormInfo = DockContainer1.Add(ProjForms("Contact"), CType(10, zAllowedDock), Guid.NewGuid())
        DockContainer1.DockForm(f6, DockStyle.Right, CType(1, zDockMode))
        DockContainer1.SetAutoHide(f6, True)

        ProjForms.Add(New Alert, "Alert")
        Dim f7 As DockableFormInfo = DockContainer1.Add(ProjForms("Alert"), CType(10, zAllowedDock), Guid.NewGuid())
        DockContainer1.DockForm(f7, DockStyle.Right, CType(1, zDockMode))
        DockContainer1.SetAutoHide(f7, True)

        'Стираем изменения в таблице
        '///////////////////////////////////////////////////////////
        DS.AcceptChanges()
        '///////////////////////////////////////////////////////////
    End Sub

    ''' <summary>
    ''' Cancelling keeps the form instances in ProjForms alive, because they are fetched by key
    ''' later and never recreated.
    ''' </summary>
    Private Sub NoClosedDockableWindow(ByVal sender As Object, ByVal e As Crom.Controls.Docking.DockableFormClosingEventArgs) Handles DockContainer1.FormClosing
        'Не даём закрыться присоединённой форме
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' The event sender is stored, not e.Form, even though the menu is shown on e.Form.
    ''' </summary>
    Private Sub ShowContextMenu(ByVal sender As Object, ByVal e As Crom.Controls.Docking.FormContextMenuEventArgs) Handles DockContainer1.ShowContextMenu
        'Отображение контекстного меню
        ContextMenuStrip1.Show(e.Form, e.MenuLocation)
        'Отправляем форму, вызвавшую контекстное меню, в переменную currentForm
        currentForm = sender
    End Sub

    Private Sub TestMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestMenuToolStripMenuItem.Click
        'Контекстное меню здесь можно писать операторы для меню, которое появляется в случаи нажатия ПКМ на форму
        MsgBox("Функция в разработке")
    End Sub

    Private Sub СодатьToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles СодатьToolStripMenuItem.Click

        ' HasChanges is true after any edit since the last AcceptChanges. Cancel leaves the
        ' handler, Yes continues without any further action here, and No clears every table and
        ' then accepts, so the clearing itself is not pending.
        If DS.HasChanges() = True Then
            Select Case MsgBox("Данные проекта были изменены." & vbCrLf & "Сохранить проект?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, Nothing)
                Case MsgBoxResult.Cancel
                    Exit Sub
                Case MsgBoxResult.Yes
                Case MsgBoxResult.No
                    DS.Clear()
                    DS.AcceptChanges()
            End Select
        End If

        Dim Win1 As ProjectForm = ProjForms("Форма названия проекта")
        '//////////////////////////////////////////////////////////////////
        DS.ProjectData.AddProjectDataRow("", "", "", "") 'Эта строка должна находится попел кода где добавляются форма в коллекцию!!!
        '//////////////////////////////////////////////////////////////////
        Win1.ProjectDataBindingSource.MoveFirst()
        ' The project form is enabled only after its row exists and the binding points to the
        ' first row.
        Win1.Enabled = True
    End Sub
End Class
