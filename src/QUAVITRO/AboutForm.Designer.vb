Namespace QUAVITRO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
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
        Me.LabelProgramName = New System.Windows.Forms.Label
        Me.TextBoxProgramName = New System.Windows.Forms.TextBox
        Me.LabelProgramVersion = New System.Windows.Forms.Label
        Me.TextBoxProgramVersion = New System.Windows.Forms.TextBox
        Me.LabelProgramDescription = New System.Windows.Forms.Label
        Me.TextBoxProgramDescription = New System.Windows.Forms.RichTextBox
        Me.CloseFormButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelProgramName
        '
        Me.LabelProgramName.AutoSize = True
        Me.LabelProgramName.Location = New System.Drawing.Point(47, 15)
        Me.LabelProgramName.Name = "LabelProgramName"
        Me.LabelProgramName.Size = New System.Drawing.Size(34, 13)
        Me.LabelProgramName.TabIndex = 0
        Me.LabelProgramName.Text = "Име:"
        '
        'TextBoxProgramName
        '
        Me.TextBoxProgramName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxProgramName.Location = New System.Drawing.Point(87, 12)
        Me.TextBoxProgramName.Name = "TextBoxProgramName"
        Me.TextBoxProgramName.ReadOnly = True
        Me.TextBoxProgramName.Size = New System.Drawing.Size(195, 21)
        Me.TextBoxProgramName.TabIndex = 1
        Me.TextBoxProgramName.Text = "Гаусова проекция"
        '
        'LabelProgramVersion
        '
        Me.LabelProgramVersion.AutoSize = True
        Me.LabelProgramVersion.Location = New System.Drawing.Point(27, 42)
        Me.LabelProgramVersion.Name = "LabelProgramVersion"
        Me.LabelProgramVersion.Size = New System.Drawing.Size(54, 13)
        Me.LabelProgramVersion.TabIndex = 2
        Me.LabelProgramVersion.Text = "Версия:"
        '
        'TextBoxProgramVersion
        '
        Me.TextBoxProgramVersion.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxProgramVersion.Location = New System.Drawing.Point(87, 39)
        Me.TextBoxProgramVersion.Name = "TextBoxProgramVersion"
        Me.TextBoxProgramVersion.ReadOnly = True
        Me.TextBoxProgramVersion.Size = New System.Drawing.Size(195, 21)
        Me.TextBoxProgramVersion.TabIndex = 3
        Me.TextBoxProgramVersion.Text = "1.2.1"
        '
        'LabelProgramDescription
        '
        Me.LabelProgramDescription.AutoSize = True
        Me.LabelProgramDescription.Location = New System.Drawing.Point(12, 69)
        Me.LabelProgramDescription.Name = "LabelProgramDescription"
        Me.LabelProgramDescription.Size = New System.Drawing.Size(69, 13)
        Me.LabelProgramDescription.TabIndex = 4
        Me.LabelProgramDescription.Text = "Описание:"
        '
        'TextBoxProgramDescription
        '
        Me.TextBoxProgramDescription.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextBoxProgramDescription.Location = New System.Drawing.Point(87, 66)
        Me.TextBoxProgramDescription.Name = "TextBoxProgramDescription"
        Me.TextBoxProgramDescription.ReadOnly = True
        Me.TextBoxProgramDescription.Size = New System.Drawing.Size(195, 96)
        Me.TextBoxProgramDescription.TabIndex = 5
        Me.TextBoxProgramDescription.Text = "Програма за преобразуване на географски координати в Гаусова проекция в триградусо" & _
            "ви и шестградусови ивици"
        '
        'CloseFormButton
        '
        Me.CloseFormButton.Location = New System.Drawing.Point(110, 180)
        Me.CloseFormButton.Name = "CloseFormButton"
        Me.CloseFormButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseFormButton.TabIndex = 6
        Me.CloseFormButton.Text = "Затвори"
        Me.CloseFormButton.UseVisualStyleBackColor = True
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 218)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseFormButton)
        Me.Controls.Add(Me.TextBoxProgramDescription)
        Me.Controls.Add(Me.LabelProgramDescription)
        Me.Controls.Add(Me.TextBoxProgramVersion)
        Me.Controls.Add(Me.LabelProgramVersion)
        Me.Controls.Add(Me.TextBoxProgramName)
        Me.Controls.Add(Me.LabelProgramName)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 250)
        Me.MinimumSize = New System.Drawing.Size(300, 250)
        Me.Name = "AboutForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "За програмата"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelProgramName As System.Windows.Forms.Label
    Friend WithEvents TextBoxProgramName As System.Windows.Forms.TextBox
    Friend WithEvents LabelProgramVersion As System.Windows.Forms.Label
    Friend WithEvents TextBoxProgramVersion As System.Windows.Forms.TextBox
    Friend WithEvents LabelProgramDescription As System.Windows.Forms.Label
    Friend WithEvents TextBoxProgramDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents CloseFormButton As System.Windows.Forms.Button
End Class
End Namespace
