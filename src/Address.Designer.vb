<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Address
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
        Me.AddressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddressDataGridView = New System.Windows.Forms.DataGridView()
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AddressBindingSource
        '
        Me.AddressBindingSource.DataMember = "Address"
        Me.AddressBindingSource.DataSource = DS
        '
        'AddressDataGridView
        '
        Me.AddressDataGridView.DataSource = Me.AddressBindingSource
        Me.AddressDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AddressDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.AddressDataGridView.Name = "AddressDataGridView"
        Me.AddressDataGridView.Size = New System.Drawing.Size(300, 211)
        Me.AddressDataGridView.TabIndex = 0
        '
        'Address
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 211)
        Me.Controls.Add(Me.AddressDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "Address"
        Me.Text = "Адрес"
        CType(Me.AddressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AddressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AddressDataGridView As System.Windows.Forms.DataGridView
End Class
