''' <summary>
''' Shows the names of the selected tree node: SetNodes takes an "ID#Kind" string, disables the
''' control for a Category, and for a Group loads that group's name set into NamesPanel1 and enables
''' it.
''' </summary>
Public Class GroupParam

    Public WriteOnly Property SetNodes() As String
        Set(ByVal value As String)
            Dim mas() As String = Split(value, "#")
            ' Values without exactly one "#" are ignored, leaving the panel unchanged.
            If mas.Length <> 2 Then Exit Property
            Select Case mas(1)
                Case "Category"
                    NamesPanel1.DataSet1.MultiNames.Clear()
                    Me.Enabled = False

                Case "Group"
                    NamesPanel1.DataSet1.MultiNames.Clear()
                    Dim row_group As DataSet1.GroupRow = DS.Group.FindByID(CInt(mas(0)))
                    NamesPanel1.ID_Name = row_group.Name_Id
                    Me.Enabled = True
                    NamesPanel1.Enabled = True
            End Select
        End Set
    End Property

    Private Sub GroupParam_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NamesPanel1.Button1.Enabled = True
    End Sub

End Class
