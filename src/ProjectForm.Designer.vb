<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProjectForm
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
        Me.ProjectDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Name_RuTextBox = New System.Windows.Forms.TextBox()
        Me.Name_EnTextBox = New System.Windows.Forms.TextBox()
        Me.Folder_IconTextBox = New System.Windows.Forms.TextBox()
        Me.Folder_ImageTextBox = New System.Windows.Forms.TextBox()
        Me.ButtonAddGroup = New System.Windows.Forms.Button()
        Me.ButtonAddCategory = New System.Windows.Forms.Button()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        CType(Me.ProjectDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProjectDataBindingSource
        '
        Me.ProjectDataBindingSource.DataMember = "ProjectData"
        Me.ProjectDataBindingSource.DataSource = DS
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Название (рус.)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Название (англ.)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Папка иконок"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Папка изображений"
        '
        'Name_RuTextBox
        '
        Me.Name_RuTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Name_RuTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectDataBindingSource, "Name_Ru", True))
        Me.Name_RuTextBox.Location = New System.Drawing.Point(120, 6)
        Me.Name_RuTextBox.Name = "Name_RuTextBox"
        Me.Name_RuTextBox.Size = New System.Drawing.Size(127, 20)
        Me.Name_RuTextBox.TabIndex = 0
        '
        'Name_EnTextBox
        '
        Me.Name_EnTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Name_EnTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectDataBindingSource, "Name_En", True))
        Me.Name_EnTextBox.Location = New System.Drawing.Point(120, 32)
        Me.Name_EnTextBox.Name = "Name_EnTextBox"
        Me.Name_EnTextBox.Size = New System.Drawing.Size(127, 20)
        Me.Name_EnTextBox.TabIndex = 1
        '
        'Folder_IconTextBox
        '
        Me.Folder_IconTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Folder_IconTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectDataBindingSource, "Folder_Icon", True))
        Me.Folder_IconTextBox.Location = New System.Drawing.Point(120, 58)
        Me.Folder_IconTextBox.Name = "Folder_IconTextBox"
        Me.Folder_IconTextBox.Size = New System.Drawing.Size(127, 20)
        Me.Folder_IconTextBox.TabIndex = 2
        '
        'Folder_ImageTextBox
        '
        Me.Folder_ImageTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Folder_ImageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectDataBindingSource, "Folder_Image", True))
        Me.Folder_ImageTextBox.Location = New System.Drawing.Point(120, 84)
        Me.Folder_ImageTextBox.Name = "Folder_ImageTextBox"
        Me.Folder_ImageTextBox.Size = New System.Drawing.Size(127, 20)
        Me.Folder_ImageTextBox.TabIndex = 3
        '
        'ButtonAddGroup
        '
        Me.ButtonAddGroup.Location = New System.Drawing.Point(3, 110)
        Me.ButtonAddGroup.Name = "ButtonAddGroup"
        Me.ButtonAddGroup.Size = New System.Drawing.Size(120, 23)
        Me.ButtonAddGroup.TabIndex = 4
        Me.ButtonAddGroup.Text = "Добавить группу"
        Me.ButtonAddGroup.UseVisualStyleBackColor = True
        '
        'ButtonAddCategory
        '
        Me.ButtonAddCategory.Location = New System.Drawing.Point(126, 110)
        Me.ButtonAddCategory.Name = "ButtonAddCategory"
        Me.ButtonAddCategory.Size = New System.Drawing.Size(121, 23)
        Me.ButtonAddCategory.TabIndex = 5
        Me.ButtonAddCategory.Text = "Добавить категорию"
        Me.ButtonAddCategory.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Location = New System.Drawing.Point(3, 139)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(244, 178)
        Me.TreeView1.TabIndex = 6
        '
        'ProjectForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(250, 320)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.ButtonAddCategory)
        Me.Controls.Add(Me.ButtonAddGroup)
        Me.Controls.Add(Me.Folder_ImageTextBox)
        Me.Controls.Add(Me.Folder_IconTextBox)
        Me.Controls.Add(Me.Name_EnTextBox)
        Me.Controls.Add(Me.Name_RuTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Enabled = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "ProjectForm"
        Me.Text = "Проект"
        CType(Me.ProjectDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProjectDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Name_RuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Name_EnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Folder_IconTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Folder_ImageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonAddGroup As System.Windows.Forms.Button
    Friend WithEvents ButtonAddCategory As System.Windows.Forms.Button
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
End Class
