<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptions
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
        Me.afterTemplationDeleteDouble = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.afterTemplationDeleteEmpty = New System.Windows.Forms.CheckBox()
        Me.afterTemplationSort = New System.Windows.Forms.CheckBox()
        Me.afterTemplationLowercase = New System.Windows.Forms.CheckBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'afterTemplationDeleteDouble
        '
        Me.afterTemplationDeleteDouble.AutoSize = True
        Me.afterTemplationDeleteDouble.Location = New System.Drawing.Point(15, 40)
        Me.afterTemplationDeleteDouble.Name = "afterTemplationDeleteDouble"
        Me.afterTemplationDeleteDouble.Size = New System.Drawing.Size(126, 17)
        Me.afterTemplationDeleteDouble.TabIndex = 0
        Me.afterTemplationDeleteDouble.Text = "Удалить дубликаты"
        Me.afterTemplationDeleteDouble.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(175, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "После шаблонизации исполнить:"
        '
        'afterTemplationDeleteEmpty
        '
        Me.afterTemplationDeleteEmpty.AutoSize = True
        Me.afterTemplationDeleteEmpty.Location = New System.Drawing.Point(15, 63)
        Me.afterTemplationDeleteEmpty.Name = "afterTemplationDeleteEmpty"
        Me.afterTemplationDeleteEmpty.Size = New System.Drawing.Size(146, 17)
        Me.afterTemplationDeleteEmpty.TabIndex = 2
        Me.afterTemplationDeleteEmpty.Text = "Удалить пустые строки"
        Me.afterTemplationDeleteEmpty.UseVisualStyleBackColor = True
        '
        'afterTemplationSort
        '
        Me.afterTemplationSort.AutoSize = True
        Me.afterTemplationSort.Location = New System.Drawing.Point(15, 86)
        Me.afterTemplationSort.Name = "afterTemplationSort"
        Me.afterTemplationSort.Size = New System.Drawing.Size(91, 17)
        Me.afterTemplationSort.TabIndex = 3
        Me.afterTemplationSort.Text = "Сортировать"
        Me.afterTemplationSort.UseVisualStyleBackColor = True
        '
        'afterTemplationLowercase
        '
        Me.afterTemplationLowercase.AutoSize = True
        Me.afterTemplationLowercase.Location = New System.Drawing.Point(15, 109)
        Me.afterTemplationLowercase.Name = "afterTemplationLowercase"
        Me.afterTemplationLowercase.Size = New System.Drawing.Size(117, 17)
        Me.afterTemplationLowercase.TabIndex = 4
        Me.afterTemplationLowercase.Text = "В нижний регистр"
        Me.afterTemplationLowercase.UseVisualStyleBackColor = True
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(15, 158)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSave.TabIndex = 5
        Me.ButtonSave.Text = "Сохранить"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(96, 158)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 6
        Me.ButtonCancel.Text = "Отмена"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'FormOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(220, 193)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.afterTemplationLowercase)
        Me.Controls.Add(Me.afterTemplationSort)
        Me.Controls.Add(Me.afterTemplationDeleteEmpty)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.afterTemplationDeleteDouble)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOptions"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Параметры"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents afterTemplationDeleteDouble As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents afterTemplationDeleteEmpty As CheckBox
    Friend WithEvents afterTemplationSort As CheckBox
    Friend WithEvents afterTemplationLowercase As CheckBox
    Friend WithEvents ButtonSave As Button
    Friend WithEvents ButtonCancel As Button
End Class
