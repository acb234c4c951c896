''' <summary>
''' A user control that pairs a label with a text box for one column of Form1.DataSet11's LString
''' table. The constructor finds the column by name, keeps its ordinal and shows the column's name
''' in the label. The properties return that label, the typed text and the ordinal, and the tooltip
''' repeats the text.
''' </summary>
Public Class Control_Name_LString
    Private idCollumn As Integer = 0
    ''' <summary>
    ''' Название группы
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property CollumnName As String
        Get
            Return Label1.Text
        End Get
    End Property
    Public ReadOnly Property NameValue As String
        Get
            Return TextBox1.Text
        End Get
    End Property
    Public ReadOnly Property ID_CollumnName As Integer
        Get
            Return idCollumn
        End Get
    End Property

    Sub New(ByVal Collumn_LString As String)
        ' Этот вызов является обязательным
        InitializeComponent()
        ' Добавить код инициализации после вызова InitializeComponent().
        idCollumn = Form1.DataSet11.LString.Columns(Collumn_LString).Ordinal

        Label1.Text = Form1.DataSet11.LString.Columns(ID_CollumnName).ColumnName

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ToolTip1.SetToolTip(TextBox1, TextBox1.Text)

    End Sub
End Class
