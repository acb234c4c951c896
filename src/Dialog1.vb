''' <summary>
''' Modal dialog that asks for a name and the language it is written in, offering the LString
''' table's column names as languages and closing with OK only when both are given.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Both conditions must hold; otherwise the dialog stays open and DialogResult is left
        ' unset.
        If (ComboBox1.SelectedIndex <> -1) And (TextBox1.Text <> "") Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Else
            ' The language check comes first, so only its message appears when both are missing.
            If ComboBox1.SelectedIndex = -1 Then
                MsgBox("Не указан язык вводимого название!", MsgBoxStyle.Information)
            ElseIf TextBox1.Text = "" Then
                MsgBox("Не задано название!", MsgBoxStyle.Information)
            End If
        End If


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' Starting at 1 skips column 0; each later column name becomes one language choice.
        For i = 1 To Form1.DataSet11.LString.Columns.Count - 1
            ComboBox1.Items.Add(Form1.DataSet11.LString.Columns(i).ColumnName)
        Next
    End Sub
End Class
