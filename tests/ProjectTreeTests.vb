''' <summary>
''' Exercises the project tree window together with the group and category panels and the naming
''' dialogs, driving them through their buttons as a user would. xUnit builds a new instance for
''' each test, so the constructor's NewProject gives every test an empty data set. Modal dialogs are
''' answered from timer ticks by Answering. A dialog opened inside another dialog's answer nests one
''' Answering call within another.
''' </summary>
Public Class ProjectTreeTests

    Private ReadOnly win As ProjectForm
    Private ReadOnly groupPanel As GroupParam
    Private ReadOnly categoryPanel As CategoryParam

    Sub New()
        NewProject()
        win = ProjForms("Форма названия проекта")
        groupPanel = ProjForms("Форма свойств группы")
        categoryPanel = ProjForms("Форма свойств категории")
    End Sub

    ''' <summary>A name typed through the names panel's button and Dialog1, as a user adds one.</summary>
    Shared Sub AddName(ByVal panel As NamesPanel, ByVal column As String, ByVal name As String)
        ' Dialog1 opens modally from the panel's Button1; the answer picks the language column,
        ' types the name and presses OK.
        Answering("Dialog1", Sub(f)
                                 Dim dlg As Dialog1 = f
                                 dlg.ComboBox1.SelectedItem = column
                                 dlg.TextBox1.Text = name
                                 dlg.OK_Button.PerformClick()
                             End Sub, AddressOf panel.Button1.PerformClick)
    End Sub

    ''' <summary>The "add group" button, with DialogNewGroup given these names (column, name, …) and OK.</summary>
    Function AddGroup(ByVal ParamArray columnAndName() As String) As TreeNode
        ' Dialog1 is answered from within DialogNewGroup's answer, once for each column and name
        ' pair, before the outer OK.
        Answering("DialogNewGroup", Sub(f)
                                        Dim dlg As DialogNewGroup = f
                                        For i As Integer = 0 To columnAndName.Length - 1 Step 2
                                            AddName(dlg.NamesPanel1, columnAndName(i), columnAndName(i + 1))
                                        Next
                                        dlg.OK_Button.PerformClick()
                                    End Sub, AddressOf win.ButtonAddGroup.PerformClick)
        ' New groups are appended at the root, so the last root node is the one just added.
        Return win.TreeView1.Nodes(win.TreeView1.Nodes.Count - 1)
    End Function

    <Fact>
    Sub AddGroup_OkStoresItsNamesAndNode_CancelAddsNothing()
        Dim node As TreeNode = AddGroup("RU Russian", "Еда", "EN English ", "Food")
        Dim group As DataSet1.GroupRow = DS.Group.Single()
        Assert.Equal(group.ID & "#Group", node.Name)
        ' The filter on Name_Id finds the single names row that belongs to the group.
        Dim names As DataSet1.LStringRow = DS.LString.Select("Name_Id=" & group.Name_Id).Single()
        Assert.Equal("Еда", names("RU Russian"))
        Assert.Equal("Food", names("EN English "))

        ' Cancel must add neither a group row nor a tree node.
        Answering("DialogNewGroup", Sub(f) CType(f, DialogNewGroup).Cancel_Button.PerformClick(), _
                  AddressOf win.ButtonAddGroup.PerformClick)
        Assert.Equal(1, DS.Group.Count)
        Assert.Equal(1, win.TreeView1.Nodes.Count)
    End Sub

    <Fact>
    Sub Dialog1_OkWithNoLanguage_SaysSoAndStaysOpen()
        ' Dialog1 is shown on its own here, outside any names panel.
        Dim language As New Dialog1
        Dim message As String = Nothing
        Dim stillOpen As Boolean = False
        Answering("Dialog1", Sub(f)
                                 Dim dlg As Dialog1 = f
                                 dlg.TextBox1.Text = "Еда"
                                 ' OK with a name but no language chosen in ComboBox1 shows a
                                 ' message box, which is answered OK.
                                 message = AnsweringBox(DialogResult.OK, AddressOf dlg.OK_Button.PerformClick)
                                 ' Read before Cancel is pressed, so this shows whether the
                                 ' message box left Dialog1 open.
                                 stillOpen = dlg.Visible
                                 dlg.Cancel_Button.PerformClick()
                             End Sub, Sub() Assert.Equal(DialogResult.Cancel, language.ShowDialog()))
        Assert.Equal("Не указан язык вводимого название!", message)
        Assert.True(stillOpen)
    End Sub

    <Fact>
    Sub SelectingAGroup_FillsTheGroupPanelAndLocksTheCategoryPanel()
        Dim node As TreeNode = AddGroup("RU Russian", "Еда", "EN English ", "Food")
        ' Setting SelectedNode raises AfterSelect, which sends "id#Group" to both panels.
        win.TreeView1.SelectedNode = node
        Assert.True(groupPanel.Enabled)
        Dim listed = groupPanel.NamesPanel1.DataSet1.MultiNames.Select(Function(n) n.Country & "=" & n.Value)
        Assert.Equal({"EN English =Food", "RU Russian=Еда"}, listed.OrderBy(Function(s) s))
        ' The same group key locks the category panel.
        Assert.False(categoryPanel.Enabled)
    End Sub

    <Fact>
    Sub GroupPanel_AddedAndReplacedNamesLandInTheGroupsLString()
        win.TreeView1.SelectedNode = AddGroup("RU Russian", "Еда")
        ' The panel is opened through its edge tab, as a user would do, unless it is already
        ' showing.
        OpenPanel(groupPanel)
        Dim names As DataSet1.LStringRow = DS.LString.Select("Name_Id=" & DS.Group.Single().Name_Id).Single()
        ' A new language goes straight into the group's own LString row.
        AddName(groupPanel.NamesPanel1, "DE German", "Essen")
        Assert.Equal("Essen", names("DE German"))
        ' Replacing an existing Russian name asks for confirmation, answered Yes.
        AnsweringBox(DialogResult.Yes, Sub() AddName(groupPanel.NamesPanel1, "RU Russian", "Кухня"))
        Assert.Equal("Кухня", names("RU Russian"))
    End Sub

    <Fact>
    Sub AddCategory_GoesUnderTheSelectedGroup_SelectingItFillsTheCategoryPanel()
        Dim groupNode As TreeNode = AddGroup("RU Russian", "Еда")
        win.TreeView1.SelectedNode = groupNode
        win.ButtonAddCategory.PerformClick()
        Dim category As DataSet1.CategoryRow = DS.Category.Single()
        ' Group_Id holds the group's ID as text.
        Assert.Equal(CStr(DS.Group.Single().ID), category.Group_Id)
        Dim names As DataSet1.LStringRow = DS.LString.Select("Name_Id=" & category.Name_Id).Single()
        Dim categoryNode As TreeNode = groupNode.Nodes.Cast(Of TreeNode).Single()
        Assert.Equal(category.ID & "#Category", categoryNode.Name)

        ' Only the English column is filled before selection, so the panel should list exactly one
        ' name.
        names("EN English ") = "Museum"
        win.TreeView1.SelectedNode = categoryNode
        Assert.True(categoryPanel.Enabled)
        Assert.Equal("EN English =Museum", categoryPanel.NamesPanel1.DataSet1.MultiNames.Select(Function(n) n.Country & "=" & n.Value).Single())
        ' The category key locks the group panel.
        Assert.False(groupPanel.Enabled)
    End Sub

    <Fact>
    Sub CategoryPanel_ChosenSymbolLandsInPredefinedSymbol()
        win.TreeView1.SelectedNode = AddGroup("RU Russian", "Еда")
        win.ButtonAddCategory.PerformClick()
        ' The new category is the first child of the selected group.
        win.TreeView1.SelectedNode = win.TreeView1.SelectedNode.Nodes(0)
        categoryPanel.ComboBox1.SelectedItem = "Museum"
        ' The list tells of a user's choice through SelectionChangeCommitted.
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(categoryPanel.ComboBox1, {EventArgs.Empty})
        Assert.Equal("Museum", DS.Category.Single().PredefinedSymbol)
        ' With nothing chosen the list paints its box with index -1, which must draw no item.
        categoryPanel.ComboBox1.SelectedIndex = -1
        Using g As Graphics = Graphics.FromImage(New Bitmap(100, 20))
            ' The test passes only if drawing index -1 throws nothing; it makes no assertion.
            GetType(ComboBox).GetMethod("OnDrawItem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                .Invoke(categoryPanel.ComboBox1, {New DrawItemEventArgs(g, categoryPanel.Font, New Rectangle(0, 0, 100, 20), -1, DrawItemState.None)})
        End Using
    End Sub

    <Fact>
    Sub NewProjectAnsweredNo_EmptiesTheTree()
        ' The added group marks DS as changed, so File > Создать asks to save.
        AddGroup("RU Russian", "Еда")
        Dim menu As ToolStripMenuItem = MainForm().СодатьToolStripMenuItem
        ' Answering No clears DS, and the handler for DS.Group's TableCleared empties the tree.
        AnsweringBox(DialogResult.No, AddressOf menu.PerformClick)
        Assert.Equal(0, win.TreeView1.Nodes.Count)
    End Sub

End Class
