''' <summary>
''' Drives the running program's main window, docked panels and shared DS, checking startup, the
''' project menu, the panels and helper controls. Because all of these are shared and tests run one
''' at a time, most tests first call NewProject so that earlier tests' rows do not leak in. Tests
''' reach controls as a user would, clicking buttons and writing through bindings, and read the
''' results back from DS.
''' </summary>
Public Class ProgramTests

    <Fact>
    Sub Start_DocksTheSixPanels()
        Dim main As Form1 = MainForm()
        Assert.Equal("XML Editor for ALTEVIA", main.Text)
        ' Six panels should be registered and docked.
        Assert.Equal(6, ProjForms.Count)
        For Each panel As Form In ProjForms
            Assert.False(panel.TopLevel)
            ' Each form sits inside its pane, and the pane sits in the dock container, hence
            ' Parent.Parent.
            Assert.Same(main.DockContainer1, panel.Parent.Parent)
        Next
        ' Parent here is the pane, whose Dock is the edge the panel was docked to.
        Assert.Equal(DockStyle.Left, ProjForms("Форма названия проекта").Parent.Dock)
        Assert.Equal(DockStyle.Right, ProjForms("Alert").Parent.Dock)
    End Sub

    <Fact>
    Sub NewProject_AddsABlankRowAndEnablesTheProjectForm()
        NewProject()
        Assert.Equal(1, DS.ProjectData.Count)
        ' NewProject leaves exactly one blank ProjectData row for the project form to bind to.
        Assert.Equal("", DS.ProjectData(0).Name_Ru)
        Assert.True(ProjForms("Форма названия проекта").Enabled)
    End Sub

    <Fact>
    Sub NewProject_OnChangedData_CancelKeepsItAndNoClearsIt()
        NewProject()
        ' Adding a group marks DS as changed, so the next File > Создать asks whether to save.
        DS.Group.AddGroupRow(0)
        Dim menu As ToolStripMenuItem = MainForm().СодатьToolStripMenuItem
        ' Cancel must keep the group and the project row untouched.
        Dim message As String = AnsweringBox(DialogResult.Cancel, AddressOf menu.PerformClick)
        Assert.Contains("Сохранить проект?", message)
        Assert.Equal(1, DS.Group.Count)
        Assert.Equal(1, DS.ProjectData.Count)
        ' No discards the group, and ProjectData still holds one row afterwards.
        AnsweringBox(DialogResult.No, AddressOf menu.PerformClick)
        Assert.Equal(0, DS.Group.Count)
        Assert.Equal(1, DS.ProjectData.Count)
    End Sub

    <Fact>
    Sub ClosingADockedPanel_IsRefused()
        Dim main As Form1 = MainForm()
        Dim pane As Control = ProjForms("Форма свойств группы").Parent
        ' The caption is the pane's only Label, and its only Button is the close button.
        Dim closeButton As Button = pane.Controls.OfType(Of Label).Single().Controls.OfType(Of Button).Single()
        ' The close click raises FormClosing, and the pane stays only if the main window cancels
        ' it.
        closeButton.PerformClick()
        Assert.Contains(pane, main.DockContainer1.Controls.Cast(Of Control))
        Assert.Same(pane, ProjForms("Форма свойств группы").Parent)
    End Sub

    <Fact>
    Sub ProjectForm_FieldsEditProjectData()
        NewProject()
        Dim win As ProjectForm = ProjForms("Форма названия проекта")
        For Each box As TextBox In {win.Name_RuTextBox, win.Name_EnTextBox, win.Folder_IconTextBox, win.Folder_ImageTextBox}
            box.Text = box.Name
            ' WriteValue pushes the text into the bound row at once, without waiting for focus to
            ' leave the box.
            box.DataBindings(0).WriteValue()
        Next
        Dim row As DataSet1.ProjectDataRow = DS.ProjectData(0)
        Assert.Equal("Name_RuTextBox", row.Name_Ru)
        Assert.Equal("Name_EnTextBox", row.Name_En)
        Assert.Equal("Folder_IconTextBox", row.Folder_Icon)
        Assert.Equal("Folder_ImageTextBox", row.Folder_Image)
    End Sub

    <Fact>
    Sub CategoryParam_SetNodes_LoadsACategoryAndLocksOnAGroup()
        NewProject()
        ' Column names are spelled as the data set has them, including the trailing space in "EN
        ' English ".
        Dim names As DataSet1.LStringRow = AddNames("RU Russian", "Музей", "EN English ", "Museum")
        ' The arguments are in the same order that ProjectForm uses: names id, PredefinedSymbol
        ' "Museum", 0, and the group id as text.
        Dim category As DataSet1.CategoryRow = DS.Category.AddCategoryRow(names.Name_Id, "Museum", 0, "1")
        Dim panel As CategoryParam = ProjForms("Форма свойств категории")
        panel.SetNodes = category.ID & "#Category"
        Assert.True(panel.Enabled)
        Assert.True(panel.NamesPanel1.Enabled)
        ' Two filled language columns give two MultiNames rows.
        Assert.Equal(2, panel.NamesPanel1.DataSet1.MultiNames.Count)
        Assert.Equal("Museum", panel.ComboBox1.SelectedItem)
        ' A key without '#' is ignored, so the panel and its names stay as they were.
        panel.SetNodes = "no kind"
        Assert.True(panel.Enabled)
        Assert.Equal(2, panel.NamesPanel1.DataSet1.MultiNames.Count)
        ' Group 5 need not exist, because the "Group" branch never looks the id up.
        panel.SetNodes = "5#Group"
        Assert.False(panel.Enabled)
        Assert.Equal(0, panel.NamesPanel1.DataSet1.MultiNames.Count)
    End Sub

    <Fact>
    Sub AddressContactAndAlertGrids_EditTheirTables()
        NewProject()
        For Each name As String In {"Address", "Contact", "Alert"}
            ' Each of these forms holds exactly one grid, bound to the DS table of the same name.
            Dim grid As DataGridView = CType(ProjForms(name), Form).Controls.OfType(Of DataGridView).Single()
            Dim table As DataTable = DS.Tables(name)
            Dim row As DataRow = table.NewRow()
            table.Rows.Add(row)
            ' The grid shows one column per table column.
            Assert.Equal(table.Columns.Count, grid.Columns.Count)
            ' The first string column is chosen so that the street text fits the column's type.
            Dim text As DataColumn = table.Columns.Cast(Of DataColumn).First(Function(c) c.DataType Is GetType(String))
            grid.Rows(0).Cells(text.ColumnName).Value = "Тверская"
            ' Editing the cell writes straight through to the bound row.
            Assert.Equal("Тверская", row(text))
        Next
    End Sub

    <Fact>
    Sub TextEditor_TogglesStylesAndTurnsRtfIntoHtml()
        Dim editor As New TextEditor
        editor.RichTextBox1.Text = "Ж"
        editor.RichTextBox1.SelectAll()
        Dim toggles = {Tuple.Create(editor.ToolStripButton1, FontStyle.Bold), Tuple.Create(editor.ToolStripButton2, FontStyle.Italic), _
                       Tuple.Create(editor.ToolStripButton3, FontStyle.Underline), Tuple.Create(editor.ToolStripButton4, FontStyle.Strikeout)}
        ' Each button adds or removes its own style and keeps the others.
        Dim styles As FontStyle = FontStyle.Regular
        For Each toggle In toggles
            toggle.Item1.PerformClick()
            styles = styles Or toggle.Item2
            Assert.Equal(styles, editor.RichTextBox1.SelectionFont.Style)
        Next
        For Each toggle In toggles
            toggle.Item1.PerformClick()
            ' The second pass clears the styles in the same order, ending at Regular after the
            ' fourth click.
            styles = styles And Not toggle.Item2
            Assert.Equal(styles, editor.RichTextBox1.SelectionFont.Style)
        Next
        ' Mono's RichTextBox writes its own RTF, so the pieces of the RTF body that HTMLText reads
        ' are fed here as Windows writes them for a bold Cyrillic letter.
        Dim html As String = String.Join("", Split("b\'c6\b0\par", "\").Select(Function(piece) editor.GetHTMLsimbols(piece)))
        Assert.Equal("<b>Ж</b></p><p>", html)
        ' A Cyrillic letter followed by punctuation, digits and words in the same piece.
        Assert.Equal("Ж, 7a", editor.GetHTMLsimbols("'c6, 7a"))
        ' Text that is not a hex code comes back wrapped in angle brackets.
        Assert.Equal("<zz>", editor.ConvertTo1251("zz"))
    End Sub

    <Fact>
    Sub ControlNameLString_LabelsAColumnAndEchoesTheName()
        Dim control As New Control_Name_LString("RU Russian")
        Assert.Equal("RU Russian", control.CollumnName)
        ' ID_CollumnName is the column's position in DS.LString, not its name.
        Assert.Equal(DS.LString.Columns("RU Russian").Ordinal, control.ID_CollumnName)
        control.TextBox1.Text = "Музей"
        Assert.Equal("Музей", control.NameValue)
        Assert.Equal("Музей", control.ToolTip1.GetToolTip(control.TextBox1))
    End Sub

    <Fact>
    Sub SymbolList_NewRowTakesTheNextId()
        ' A fresh DataSet1 keeps the ID count independent of the shared DS, so the IDs start at 1.
        Dim data As New DataSet1
        data.SymbolList.AddSymbolListRow(data.SymbolList.NewSymbolListRow())
        data.SymbolList.AddSymbolListRow(data.SymbolList.NewSymbolListRow())
        Assert.Equal(1, data.SymbolList.Rows(0)("ID"))
        Assert.Equal(2, data.SymbolList.Rows(1)("ID"))
    End Sub

    <Fact>
    Sub NamesPanel_ListsAGroupsNamesAndSavesThemBack()
        NewProject()
        Dim names As DataSet1.LStringRow = AddNames("RU Russian", "Еда", "EN English ", "Food")
        Dim group As DataSet1.GroupRow = DS.Group.AddGroupRow(names.Name_Id)
        Dim panel As New NamesPanel
        ' Setting ID_Name fills MultiNames with only the filled language columns; the listing is
        ' sorted because row order is not fixed.
        panel.ID_Name = group.Name_Id
        Dim listed = panel.DataSet1.MultiNames.Select(Function(n) n.Country & "=" & n.Value).ToList()
        Assert.Equal({"EN English =Food", "RU Russian=Еда"}, listed.OrderBy(Function(s) s))
        panel.DataSet1.MultiNames.Single(Function(n) n.Country = "RU Russian").Value = "Кухня"
        ' SaveAttribute writes the edited value back to the LString row and leaves the untouched
        ' English name as it was.
        panel.SaveAttribute()
        Assert.Equal("Кухня", names("RU Russian"))
        Assert.Equal("Food", names("EN English "))
    End Sub

End Class
