''' <summary>
''' Edits the per-language names of one LString row. Setting ID_Name copies that row's non-blank
''' columns into MultiNames as Country/Value pairs. The dialog button and grid edits change
''' MultiNames, and SaveAttribute writes every pair back into the LString column named by its
''' Country. MultiNames is cleared on load and on each ID change, so it holds only the current row's
''' entries.
''' </summary>
Public Class NamesPanel
    Private Id As Integer = 0
    Public Property ID_Name() As Integer
        Get
            Return Id
        End Get
        Set(ByVal value As Integer)
            Dim it As DataSet1.LStringRow() = Nothing
            Dim i As Integer
            Id = value
            it = DS.LString.Select("Name_Id=" & Id)
            DataSet1.MultiNames.Clear()
            ' If no LString row has this Name_Id, it(0) throws and the empty Catch leaves
            ' MultiNames empty.
            Try
                ' Column 0 is skipped; each later column's name becomes the Country of a
                ' MultiNames row.
                For i = 1 To DS.LString.Columns.Count - 1
                    If Not IsDBNull(it(0).Item(i)) Then
                        If Not Trim(it(0).Item(i)) = "" Then
                            DataSet1.MultiNames.AddMultiNamesRow(Id, DS.LString.Columns(i).ColumnName, it(0).Item(i))
                        End If
                    End If
                Next
            Catch ex As Exception

            End Try
        End Set
    End Property

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlg As New Dialog1
        Dim ex_colls() As DataSet1.MultiNamesRow
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Looks for an existing entry for the chosen language; a duplicate is only overwritten
            ' if the user answers Yes.
            ex_colls = DataSet1.MultiNames.Select("Country='" & dlg.ComboBox1.Items.Item(dlg.ComboBox1.SelectedIndex) & "'")
            If ex_colls.Length = 0 Then
                DataSet1.MultiNames.AddMultiNamesRow(Id, dlg.ComboBox1.Items.Item(dlg.ComboBox1.SelectedIndex), dlg.TextBox1.Text)
            Else
                Select Case MsgBox("Для выбранного языка уже есть значение!" & vbCrLf & "Заменить существующее значение на новое?", MsgBoxStyle.Information + MsgBoxStyle.YesNo)
                    Case MsgBoxResult.Yes
                        ex_colls(0).Value = dlg.TextBox1.Text
                    Case Else

                End Select
            End If
            ' Runs after every OK, even when the user declined the replacement.
            SaveAttribute()

        End If
        dlg.Dispose()
    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        ' Stores "" instead of DBNull so the write-back never puts DBNull into LString.
        If IsDBNull(DataGridView1.CurrentCell.Value) Then DataGridView1.CurrentCell.Value = ""
        SaveAttribute()
    End Sub

    Sub SaveAttribute()
        Dim x As Integer
        Dim ite As DataSet1.LStringRow() = DS.LString.Select("Name_Id=" & Id)
        If ite.Length > 0 Then
            ' For example, a row with Country "en" and Value "X" sets ite(0)("en") to "X"; each
            ' Country must name an LString column.
            For x = 0 To DataSet1.MultiNames.Rows.Count - 1
                ite(0).Item(DataSet1.MultiNames(x).Country) = DataSet1.MultiNames(x).Value
            Next
        End If
    End Sub

    Private Sub NamesPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataSet1.MultiNames.Clear()
    End Sub
End Class
