Namespace QUAVITRO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddNewEllipsoidForm
    Inherits System.Windows.Forms.Form

    'Форма отмяна на override, за да почисти списъка от компоненти.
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

    'Изисква се от Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'ЗАБЕЛЕЖКА: Следната процедура е необходима за Windows Form Designer
    'Можи да се променя, като се използва Windows Form Designer.  
    'Не я променяйте с помощта на редактора за кодове.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.EllipsoidBox = New System.Windows.Forms.GroupBox()
        Me.EllipsoidNameInput = New System.Windows.Forms.TextBox()
        Me.EllipsoidNameLabel = New System.Windows.Forms.Label()
        Me.EllipsoidParametersBox = New System.Windows.Forms.GroupBox()
        Me.SemiMinorAxisInput = New System.Windows.Forms.TextBox()
        Me.SemiMinorAxisLabel = New System.Windows.Forms.Label()
        Me.SemiMajorAxisInput = New System.Windows.Forms.TextBox()
        Me.SemiMajorAxisLabel = New System.Windows.Forms.Label()
        Me.ApplyChangesButton = New System.Windows.Forms.Button()
        Me.CloseFormButton = New System.Windows.Forms.Button()
        Me.EllipsoidBox.SuspendLayout()
        Me.EllipsoidParametersBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'EllipsoidBox
        '
        Me.EllipsoidBox.Controls.Add(Me.EllipsoidNameInput)
        Me.EllipsoidBox.Controls.Add(Me.EllipsoidNameLabel)
        Me.EllipsoidBox.Location = New System.Drawing.Point(15, 12)
        Me.EllipsoidBox.Name = "EllipsoidBox"
        Me.EllipsoidBox.Size = New System.Drawing.Size(265, 50)
        Me.EllipsoidBox.TabIndex = 0
        Me.EllipsoidBox.TabStop = False
        Me.EllipsoidBox.Text = "Елипсоид"
        '
        'EllipsoidNameInput
        '
        Me.EllipsoidNameInput.Location = New System.Drawing.Point(81, 20)
        Me.EllipsoidNameInput.Name = "EllipsoidNameInput"
        Me.EllipsoidNameInput.Size = New System.Drawing.Size(178, 21)
        Me.EllipsoidNameInput.TabIndex = 2
        '
        'EllipsoidNameLabel
        '
        Me.EllipsoidNameLabel.AutoSize = True
        Me.EllipsoidNameLabel.Location = New System.Drawing.Point(41, 23)
        Me.EllipsoidNameLabel.Name = "EllipsoidNameLabel"
        Me.EllipsoidNameLabel.Size = New System.Drawing.Size(34, 13)
        Me.EllipsoidNameLabel.TabIndex = 1
        Me.EllipsoidNameLabel.Text = "Име:"
        '
        'EllipsoidParametersBox
        '
        Me.EllipsoidParametersBox.Controls.Add(Me.SemiMinorAxisInput)
        Me.EllipsoidParametersBox.Controls.Add(Me.SemiMinorAxisLabel)
        Me.EllipsoidParametersBox.Controls.Add(Me.SemiMajorAxisInput)
        Me.EllipsoidParametersBox.Controls.Add(Me.SemiMajorAxisLabel)
        Me.EllipsoidParametersBox.Location = New System.Drawing.Point(15, 68)
        Me.EllipsoidParametersBox.Name = "EllipsoidParametersBox"
        Me.EllipsoidParametersBox.Size = New System.Drawing.Size(265, 70)
        Me.EllipsoidParametersBox.TabIndex = 3
        Me.EllipsoidParametersBox.TabStop = False
        Me.EllipsoidParametersBox.Text = "Параметри"
        '
        'SemiMinorAxisInput
        '
        Me.SemiMinorAxisInput.Location = New System.Drawing.Point(110, 41)
        Me.SemiMinorAxisInput.Name = "SemiMinorAxisInput"
        Me.SemiMinorAxisInput.Size = New System.Drawing.Size(149, 21)
        Me.SemiMinorAxisInput.TabIndex = 7
        '
        'SemiMinorAxisLabel
        '
        Me.SemiMinorAxisLabel.AutoSize = True
        Me.SemiMinorAxisLabel.Location = New System.Drawing.Point(10, 44)
        Me.SemiMinorAxisLabel.Name = "SemiMinorAxisLabel"
        Me.SemiMinorAxisLabel.Size = New System.Drawing.Size(94, 13)
        Me.SemiMinorAxisLabel.TabIndex = 6
        Me.SemiMinorAxisLabel.Text = "Малка полуос:"
        '
        'SemiMajorAxisInput
        '
        Me.SemiMajorAxisInput.Location = New System.Drawing.Point(110, 14)
        Me.SemiMajorAxisInput.Name = "SemiMajorAxisInput"
        Me.SemiMajorAxisInput.Size = New System.Drawing.Size(149, 21)
        Me.SemiMajorAxisInput.TabIndex = 5
        '
        'SemiMajorAxisLabel
        '
        Me.SemiMajorAxisLabel.AutoSize = True
        Me.SemiMajorAxisLabel.Location = New System.Drawing.Point(6, 17)
        Me.SemiMajorAxisLabel.Name = "SemiMajorAxisLabel"
        Me.SemiMajorAxisLabel.Size = New System.Drawing.Size(98, 13)
        Me.SemiMajorAxisLabel.TabIndex = 4
        Me.SemiMajorAxisLabel.Text = "Голяма полуос:"
        '
        'ApplyChangesButton
        '
        Me.ApplyChangesButton.Location = New System.Drawing.Point(15, 144)
        Me.ApplyChangesButton.Name = "ApplyChangesButton"
        Me.ApplyChangesButton.Size = New System.Drawing.Size(85, 23)
        Me.ApplyChangesButton.TabIndex = 8
        Me.ApplyChangesButton.Text = "Добавяне"
        Me.ApplyChangesButton.UseVisualStyleBackColor = True
        '
        'CloseFormButton
        '
        Me.CloseFormButton.Location = New System.Drawing.Point(195, 144)
        Me.CloseFormButton.Name = "CloseFormButton"
        Me.CloseFormButton.Size = New System.Drawing.Size(85, 23)
        Me.CloseFormButton.TabIndex = 9
        Me.CloseFormButton.Text = "Затваряне"
        Me.CloseFormButton.UseVisualStyleBackColor = True
        '
        'AddNewEllipsoidForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 178)
        Me.Controls.Add(Me.CloseFormButton)
        Me.Controls.Add(Me.ApplyChangesButton)
        Me.Controls.Add(Me.EllipsoidParametersBox)
        Me.Controls.Add(Me.EllipsoidBox)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 210)
        Me.MinimumSize = New System.Drawing.Size(300, 210)
        Me.Name = "AddNewEllipsoidForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Добавяне на нов елипсоид"
        Me.EllipsoidBox.ResumeLayout(False)
        Me.EllipsoidBox.PerformLayout()
        Me.EllipsoidParametersBox.ResumeLayout(False)
        Me.EllipsoidParametersBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents EllipsoidBox As System.Windows.Forms.GroupBox
    Friend WithEvents EllipsoidNameInput As System.Windows.Forms.TextBox
    Friend WithEvents EllipsoidNameLabel As System.Windows.Forms.Label
    Friend WithEvents EllipsoidParametersBox As System.Windows.Forms.GroupBox
    Friend WithEvents SemiMinorAxisInput As System.Windows.Forms.TextBox
    Friend WithEvents SemiMinorAxisLabel As System.Windows.Forms.Label
    Friend WithEvents SemiMajorAxisInput As System.Windows.Forms.TextBox
    Friend WithEvents SemiMajorAxisLabel As System.Windows.Forms.Label
    Friend WithEvents ApplyChangesButton As System.Windows.Forms.Button
    Friend WithEvents CloseFormButton As System.Windows.Forms.Button
End Class
End Namespace
