Namespace QUAVITRO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditExistingEllipsoidForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxEllipsoid = New System.Windows.Forms.GroupBox()
        Me.EllipsoidNameInput = New System.Windows.Forms.TextBox()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.GroupBoxParameters = New System.Windows.Forms.GroupBox()
        Me.SemiMinorAxisInput = New System.Windows.Forms.TextBox()
        Me.LabelSemiMinorAxis = New System.Windows.Forms.Label()
        Me.SemiMajorAxisInput = New System.Windows.Forms.TextBox()
        Me.LabelSemiMajorAxis = New System.Windows.Forms.Label()
        Me.ApplyChangesButton = New System.Windows.Forms.Button()
        Me.CloseFormButton = New System.Windows.Forms.Button()
        Me.GroupBoxEllipsoid.SuspendLayout()
        Me.GroupBoxParameters.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxEllipsoid
        '
        Me.GroupBoxEllipsoid.Controls.Add(Me.EllipsoidNameInput)
        Me.GroupBoxEllipsoid.Controls.Add(Me.LabelName)
        Me.GroupBoxEllipsoid.Location = New System.Drawing.Point(15, 12)
        Me.GroupBoxEllipsoid.Name = "GroupBoxEllipsoid"
        Me.GroupBoxEllipsoid.Size = New System.Drawing.Size(265, 50)
        Me.GroupBoxEllipsoid.TabIndex = 0
        Me.GroupBoxEllipsoid.TabStop = False
        Me.GroupBoxEllipsoid.Text = "Елипсоид"
        '
        'EllipsoidNameInput
        '
        Me.EllipsoidNameInput.Location = New System.Drawing.Point(81, 20)
        Me.EllipsoidNameInput.Name = "EllipsoidNameInput"
        Me.EllipsoidNameInput.Size = New System.Drawing.Size(178, 21)
        Me.EllipsoidNameInput.TabIndex = 2
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.Location = New System.Drawing.Point(41, 23)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(34, 13)
        Me.LabelName.TabIndex = 1
        Me.LabelName.Text = "Име:"
        '
        'GroupBoxParameters
        '
        Me.GroupBoxParameters.Controls.Add(Me.SemiMinorAxisInput)
        Me.GroupBoxParameters.Controls.Add(Me.LabelSemiMinorAxis)
        Me.GroupBoxParameters.Controls.Add(Me.SemiMajorAxisInput)
        Me.GroupBoxParameters.Controls.Add(Me.LabelSemiMajorAxis)
        Me.GroupBoxParameters.Location = New System.Drawing.Point(15, 68)
        Me.GroupBoxParameters.Name = "GroupBoxParameters"
        Me.GroupBoxParameters.Size = New System.Drawing.Size(265, 70)
        Me.GroupBoxParameters.TabIndex = 3
        Me.GroupBoxParameters.TabStop = False
        Me.GroupBoxParameters.Text = "Параметри"
        '
        'SemiMinorAxisInput
        '
        Me.SemiMinorAxisInput.Location = New System.Drawing.Point(110, 41)
        Me.SemiMinorAxisInput.Name = "SemiMinorAxisInput"
        Me.SemiMinorAxisInput.Size = New System.Drawing.Size(149, 21)
        Me.SemiMinorAxisInput.TabIndex = 7
        '
        'LabelSemiMinorAxis
        '
        Me.LabelSemiMinorAxis.AutoSize = True
        Me.LabelSemiMinorAxis.Location = New System.Drawing.Point(10, 44)
        Me.LabelSemiMinorAxis.Name = "LabelSemiMinorAxis"
        Me.LabelSemiMinorAxis.Size = New System.Drawing.Size(94, 13)
        Me.LabelSemiMinorAxis.TabIndex = 6
        Me.LabelSemiMinorAxis.Text = "Малка полуос:"
        '
        'SemiMajorAxisInput
        '
        Me.SemiMajorAxisInput.Location = New System.Drawing.Point(110, 14)
        Me.SemiMajorAxisInput.Name = "SemiMajorAxisInput"
        Me.SemiMajorAxisInput.Size = New System.Drawing.Size(149, 21)
        Me.SemiMajorAxisInput.TabIndex = 5
        '
        'LabelSemiMajorAxis
        '
        Me.LabelSemiMajorAxis.AutoSize = True
        Me.LabelSemiMajorAxis.Location = New System.Drawing.Point(6, 17)
        Me.LabelSemiMajorAxis.Name = "LabelSemiMajorAxis"
        Me.LabelSemiMajorAxis.Size = New System.Drawing.Size(98, 13)
        Me.LabelSemiMajorAxis.TabIndex = 4
        Me.LabelSemiMajorAxis.Text = "Голяма полуос:"
        '
        'ApplyChangesButton
        '
        Me.ApplyChangesButton.Location = New System.Drawing.Point(15, 144)
        Me.ApplyChangesButton.Name = "ApplyChangesButton"
        Me.ApplyChangesButton.Size = New System.Drawing.Size(85, 23)
        Me.ApplyChangesButton.TabIndex = 8
        Me.ApplyChangesButton.Text = "Запис"
        Me.ApplyChangesButton.UseVisualStyleBackColor = True
        '
        'CloseFormButton
        '
        Me.CloseFormButton.Location = New System.Drawing.Point(195, 144)
        Me.CloseFormButton.Name = "CloseFormButton"
        Me.CloseFormButton.Size = New System.Drawing.Size(85, 23)
        Me.CloseFormButton.TabIndex = 9
        Me.CloseFormButton.Text = "Затвори"
        Me.CloseFormButton.UseVisualStyleBackColor = True
        '
        'EditExistingEllipsoidForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 178)
        Me.Controls.Add(Me.CloseFormButton)
        Me.Controls.Add(Me.ApplyChangesButton)
        Me.Controls.Add(Me.GroupBoxParameters)
        Me.Controls.Add(Me.GroupBoxEllipsoid)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 210)
        Me.MinimumSize = New System.Drawing.Size(300, 210)
        Me.Name = "EditExistingEllipsoidForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Редактиране на елипсоид"
        Me.GroupBoxEllipsoid.ResumeLayout(False)
        Me.GroupBoxEllipsoid.PerformLayout()
        Me.GroupBoxParameters.ResumeLayout(False)
        Me.GroupBoxParameters.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxEllipsoid As System.Windows.Forms.GroupBox
    Friend WithEvents EllipsoidNameInput As System.Windows.Forms.TextBox
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents GroupBoxParameters As System.Windows.Forms.GroupBox
    Friend WithEvents SemiMinorAxisInput As System.Windows.Forms.TextBox
    Friend WithEvents LabelSemiMinorAxis As System.Windows.Forms.Label
    Friend WithEvents SemiMajorAxisInput As System.Windows.Forms.TextBox
    Friend WithEvents LabelSemiMajorAxis As System.Windows.Forms.Label
    Friend WithEvents ApplyChangesButton As System.Windows.Forms.Button
    Friend WithEvents CloseFormButton As System.Windows.Forms.Button
End Class
End Namespace
