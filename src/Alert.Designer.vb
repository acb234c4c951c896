<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alert
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlertBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlertDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.AlertBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AlertBindingSource
        '
        Me.AlertBindingSource.DataMember = "Alert"
        Me.AlertBindingSource.DataSource = DS
        '
        'AlertDataGridView
        '
        Me.AlertDataGridView.DataSource = Me.AlertBindingSource
        Me.AlertDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AlertDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AlertDataGridView.Name = "AlertDataGridView"
        Me.AlertDataGridView.Size = New System.Drawing.Size(300, 211)
        Me.AlertDataGridView.TabIndex = 0
        '
        'Alert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 211)
        Me.Controls.Add(Me.AlertDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Alert"
        Me.Text = "Оповещения"
        CType(Me.AlertBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AlertBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlertDataGridView As System.Windows.Forms.DataGridView
End Class
