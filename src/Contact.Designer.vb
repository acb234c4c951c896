<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Contact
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
        Me.ContactBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContactBindingSource
        '
        Me.ContactBindingSource.DataMember = "Contact"
        Me.ContactBindingSource.DataSource = DS
        '
        'ContactDataGridView
        '
        Me.ContactDataGridView.DataSource = Me.ContactBindingSource
        Me.ContactDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContactDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.ContactDataGridView.Name = "ContactDataGridView"
        Me.ContactDataGridView.Size = New System.Drawing.Size(300, 211)
        Me.ContactDataGridView.TabIndex = 0
        '
        'Contact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 211)
        Me.Controls.Add(Me.ContactDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Contact"
        Me.Text = "Контакты"
        CType(Me.ContactBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContactBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactDataGridView As System.Windows.Forms.DataGridView
End Class
