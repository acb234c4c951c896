''' <summary>
''' Dialog for creating a group or editing an existing group's names in several languages. Load
''' creates a new group row if the caller set none, then points NamesPanel1 at its Name_Id. On OK,
''' an unsaved group is stored, and each MultiNames entry is copied into the group's LString row.
''' </summary>
Public Class DialogNewGroup

    Public row As DataSet1.GroupRow = Nothing


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim tabl As DataSet1.MultiNamesDataTable = NamesPanel1.DataSet1.MultiNames
        ' A Name_Id of 0 marks a group not yet added; it takes the Name_Id of a fresh LString row,
        ' and both rows are added together.
        If row.Name_Id = 0 Then
            Dim new_row As DataSet1.LStringRow = DS.LString.NewRow
            row.Name_Id = new_row.Name_Id
            DS.Group.AddGroupRow(row)
            DS.LString.AddLStringRow(new_row)
        End If
        ' This expects an LString row with this Name_Id; each entry's Country names the column
        ' that receives its Value.
        Dim mas_lstr() As DataSet1.LStringRow = DS.LString.Select("Name_Id=" & row.Name_Id)
        For i As Integer = 0 To tabl.Rows.Count - 1 'внесение имен из таблицы тут.
            mas_lstr(0).Item(tabl(i).Country) = tabl(i).Value
        Next
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub DialogNewGroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If row Is Nothing Then
            row = DS.Group.NewRow
        End If
        NamesPanel1.DataSet1.MultiNames.Clear()
        NamesPanel1.ID_Name = row.Name_Id
        LabelIDGroup.Text = row.ID
        NamesPanel1.Button1.Enabled = True
    End Sub

End Class
