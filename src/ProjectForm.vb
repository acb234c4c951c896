''' <summary>
''' Builds the project tree of groups and their categories. Each node is named with an "id#kind"
''' key, which is what the property panels parse. Selecting a node sends its key to the group and
''' category panels, and each panel acts only on its own kind. When DS.Group is cleared, the whole
''' tree is emptied.
''' </summary>
Public Class ProjectForm

    Private Sub ProjectForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' File > Создать answered No clears DS, and the tree with it.
        AddHandler DS.Group.TableCleared, Sub() TreeView1.Nodes.Clear()
    End Sub

    Private Sub ButtonAddGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddGroup.Click
        Dim dlg As New DialogNewGroup
        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Group 3, for example, gets key "3#Group" and text "Группа 3"; the row is read before
            ' the dialog is disposed.
            TreeView1.Nodes.Add(dlg.row.ID & "#Group", "Группа " & dlg.row.ID)
        End If
        dlg.Dispose()
    End Sub

    ''' <summary>
    ''' Adds a category, with a new LString row for its names, under the selected group.
    ''' </summary>
    Private Sub ButtonAddCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddCategory.Click
        Dim node As TreeNode = TreeView1.SelectedNode
        ' Categories go only under group nodes, so with a category or nothing selected the button
        ' does nothing.
        If node Is Nothing OrElse Not node.Name.EndsWith("#Group") Then Exit Sub
        Dim row_names As DataSet1.LStringRow = DS.LString.NewRow
        ' The names row is added first so that its Name_Id can be handed to the new category.
        DS.LString.AddLStringRow(row_names)
        ' The group id is passed as the text before '#', e.g. "3" from "3#Group", and tests read
        ' it back as CStr of the group's ID.
        Dim row_category As DataSet1.CategoryRow = DS.Category.AddCategoryRow(row_names.Name_Id, Nothing, 0, Split(node.Name, "#")(0))
        node.Nodes.Add(row_category.ID & "#Category", "Категория " & row_category.ID)
        ' Expanding the group makes the new child node visible at once.
        node.Expand()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Both panels get every key; the category panel, for instance, disables itself on a
        ' "Group" key.
        ProjForms("Форма свойств группы").SetNodes = e.Node.Name
        ProjForms("Форма свойств категории").SetNodes = e.Node.Name
    End Sub

End Class
