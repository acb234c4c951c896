''' <summary>
''' Shows and edits one category's properties, driven by the tree node keys that SetNodes parses. A
''' "Category" key loads the row from DS and points NamesPanel1 at its names. It shows the row's
''' PredefinedSymbol in ComboBox1 and enables the panel. A "Group" key clears the names and disables
''' the panel. The loaded row stays in row_category, so a committed combo choice needs an earlier
''' category key.
''' </summary>
Public Class CategoryParam
    Private row_category As DataSet1.CategoryRow = Nothing

    ''' <summary>
    ''' Value is "id#kind", e.g. "5#Category"; anything without exactly one '#' is ignored.
    ''' </summary>
    Public WriteOnly Property SetNodes() As String
        Set(ByVal value As String)
            Dim mas() As String = Split(value, "#")
            ' Keys such as "no kind" split into one piece and "1#2#Group" into three, so both
            ' leave the panel as it was.
            If mas.Length <> 2 Then Exit Property
            Select Case mas(1)
                Case "Group"
                    NamesPanel1.DataSet1.MultiNames.Clear()
                    Me.Enabled = False

                Case "Category"
                    NamesPanel1.DataSet1.MultiNames.Clear()
                    ' CInt throws when the part before '#' is not numeric.
                    row_category = DS.Category.FindByID(CInt(mas(0)))
                    NamesPanel1.ID_Name = row_category.Name_Id
                    If Not row_category.IsPredefinedSymbolNull Then
                        ComboBox1.SelectedItem = row_category.PredefinedSymbol
                    Else
                        ComboBox1.SelectedIndex = -1
                    End If
                    Me.Enabled = True
                    NamesPanel1.Enabled = True
            End Select
        End Set
    End Property

    Private Sub CategoryParam_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NamesPanel1.Button1.Enabled = True
    End Sub

    Private Sub ComboBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ComboBox1.DrawItem
        e.DrawBackground()
        ComboBoxDrawItem(ComboBox1, e)
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        ' Writes into the row kept from the last "Category" key; a "Group" key does not reset it
        ' but disables the panel.
        row_category.PredefinedSymbol = ComboBox1.SelectedItem
    End Sub

End Class
