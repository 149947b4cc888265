Namespace QUAVITRO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DegreesConversionForm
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
        Me.DegreesMinutesSecondsBox = New System.Windows.Forms.GroupBox
        Me.DecimalDegreesOutputLabel = New System.Windows.Forms.Label
        Me.DecimalDegreesOutput = New System.Windows.Forms.TextBox
        Me.SecondsInputLabel = New System.Windows.Forms.Label
        Me.MinutesInputLabel = New System.Windows.Forms.Label
        Me.DegreesInputLabel = New System.Windows.Forms.Label
        Me.SecondsInput = New System.Windows.Forms.TextBox
        Me.MinutesInput = New System.Windows.Forms.TextBox
        Me.DegreesInput = New System.Windows.Forms.TextBox
        Me.DecimalDegreesBox = New System.Windows.Forms.GroupBox
        Me.SecondsOutputLabel = New System.Windows.Forms.Label
        Me.DecimalDegreesInputLabel = New System.Windows.Forms.Label
        Me.MinutesOutputLabel = New System.Windows.Forms.Label
        Me.DecimalDegreesInput = New System.Windows.Forms.TextBox
        Me.DegreesOutputLabel = New System.Windows.Forms.Label
        Me.DegreesOutput = New System.Windows.Forms.TextBox
        Me.SecondsOutput = New System.Windows.Forms.TextBox
        Me.MinutesOutput = New System.Windows.Forms.TextBox
        Me.DegreesMinutesSecondsBox.SuspendLayout()
        Me.DecimalDegreesBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'DegreesMinutesSecondsBox
        '
        Me.DegreesMinutesSecondsBox.Controls.Add(Me.DecimalDegreesOutputLabel)
        Me.DegreesMinutesSecondsBox.Controls.Add(Me.DecimalDegreesOutput)
        Me.DegreesMinutesSecondsBox.Controls.Add(Me.SecondsInputLabel)
        Me.DegreesMinutesSecondsBox.Controls.Add(Me.MinutesInputLabel)
        Me.DegreesMinutesSecondsBox.Controls.Add(Me.DegreesInputLabel)
        Me.DegreesMinutesSecondsBox.Controls.Add(Me.SecondsInput)
        Me.DegreesMinutesSecondsBox.Controls.Add(Me.MinutesInput)
        Me.DegreesMinutesSecondsBox.Controls.Add(Me.DegreesInput)
        Me.DegreesMinutesSecondsBox.Location = New System.Drawing.Point(12, 10)
        Me.DegreesMinutesSecondsBox.Name = "DegreesMinutesSecondsBox"
        Me.DegreesMinutesSecondsBox.Size = New System.Drawing.Size(270, 75)
        Me.DegreesMinutesSecondsBox.TabIndex = 0
        Me.DegreesMinutesSecondsBox.TabStop = False
        Me.DegreesMinutesSecondsBox.Text = "Градуси Минути Секунди"
        '
        'DecimalDegreesOutputLabel
        '
        Me.DecimalDegreesOutputLabel.AutoSize = True
        Me.DecimalDegreesOutputLabel.Location = New System.Drawing.Point(137, 47)
        Me.DecimalDegreesOutputLabel.Name = "DecimalDegreesOutputLabel"
        Me.DecimalDegreesOutputLabel.Size = New System.Drawing.Size(13, 13)
        Me.DecimalDegreesOutputLabel.TabIndex = 8
        Me.DecimalDegreesOutputLabel.Text = "º"
        '
        'DecimalDegreesOutput
        '
        Me.DecimalDegreesOutput.Location = New System.Drawing.Point(6, 47)
        Me.DecimalDegreesOutput.Name = "DecimalDegreesOutput"
        Me.DecimalDegreesOutput.ReadOnly = True
        Me.DecimalDegreesOutput.Size = New System.Drawing.Size(125, 21)
        Me.DecimalDegreesOutput.TabIndex = 7
        '
        'SecondsInputLabel
        '
        Me.SecondsInputLabel.AutoSize = True
        Me.SecondsInputLabel.Location = New System.Drawing.Point(220, 20)
        Me.SecondsInputLabel.Name = "SecondsInputLabel"
        Me.SecondsInputLabel.Size = New System.Drawing.Size(13, 13)
        Me.SecondsInputLabel.TabIndex = 6
        Me.SecondsInputLabel.Text = "″"
        '
        'MinutesInputLabel
        '
        Me.MinutesInputLabel.AutoSize = True
        Me.MinutesInputLabel.Location = New System.Drawing.Point(137, 20)
        Me.MinutesInputLabel.Name = "MinutesInputLabel"
        Me.MinutesInputLabel.Size = New System.Drawing.Size(11, 13)
        Me.MinutesInputLabel.TabIndex = 4
        Me.MinutesInputLabel.Text = "′"
        '
        'DegreesInputLabel
        '
        Me.DegreesInputLabel.AutoSize = True
        Me.DegreesInputLabel.Location = New System.Drawing.Point(62, 20)
        Me.DegreesInputLabel.Name = "DegreesInputLabel"
        Me.DegreesInputLabel.Size = New System.Drawing.Size(13, 13)
        Me.DegreesInputLabel.TabIndex = 2
        Me.DegreesInputLabel.Text = "º"
        '
        'SecondsInput
        '
        Me.SecondsInput.Location = New System.Drawing.Point(154, 20)
        Me.SecondsInput.Name = "SecondsInput"
        Me.SecondsInput.Size = New System.Drawing.Size(60, 21)
        Me.SecondsInput.TabIndex = 5
        '
        'MinutesInput
        '
        Me.MinutesInput.Location = New System.Drawing.Point(81, 20)
        Me.MinutesInput.Name = "MinutesInput"
        Me.MinutesInput.Size = New System.Drawing.Size(50, 21)
        Me.MinutesInput.TabIndex = 3
        '
        'DegreesInput
        '
        Me.DegreesInput.Location = New System.Drawing.Point(6, 20)
        Me.DegreesInput.Name = "DegreesInput"
        Me.DegreesInput.Size = New System.Drawing.Size(50, 21)
        Me.DegreesInput.TabIndex = 1
        '
        'DecimalDegreesBox
        '
        Me.DecimalDegreesBox.Controls.Add(Me.SecondsOutputLabel)
        Me.DecimalDegreesBox.Controls.Add(Me.DecimalDegreesInputLabel)
        Me.DecimalDegreesBox.Controls.Add(Me.MinutesOutputLabel)
        Me.DecimalDegreesBox.Controls.Add(Me.DecimalDegreesInput)
        Me.DecimalDegreesBox.Controls.Add(Me.DegreesOutputLabel)
        Me.DecimalDegreesBox.Controls.Add(Me.DegreesOutput)
        Me.DecimalDegreesBox.Controls.Add(Me.SecondsOutput)
        Me.DecimalDegreesBox.Controls.Add(Me.MinutesOutput)
        Me.DecimalDegreesBox.Location = New System.Drawing.Point(12, 91)
        Me.DecimalDegreesBox.Name = "DecimalDegreesBox"
        Me.DecimalDegreesBox.Size = New System.Drawing.Size(270, 75)
        Me.DecimalDegreesBox.TabIndex = 9
        Me.DecimalDegreesBox.TabStop = False
        Me.DecimalDegreesBox.Text = "Градуси"
        '
        'SecondsOutputLabel
        '
        Me.SecondsOutputLabel.AutoSize = True
        Me.SecondsOutputLabel.Location = New System.Drawing.Point(220, 47)
        Me.SecondsOutputLabel.Name = "SecondsOutputLabel"
        Me.SecondsOutputLabel.Size = New System.Drawing.Size(13, 13)
        Me.SecondsOutputLabel.TabIndex = 17
        Me.SecondsOutputLabel.Text = "″"
        '
        'DecimalDegreesInputLabel
        '
        Me.DecimalDegreesInputLabel.AutoSize = True
        Me.DecimalDegreesInputLabel.Location = New System.Drawing.Point(137, 20)
        Me.DecimalDegreesInputLabel.Name = "DecimalDegreesInputLabel"
        Me.DecimalDegreesInputLabel.Size = New System.Drawing.Size(13, 13)
        Me.DecimalDegreesInputLabel.TabIndex = 11
        Me.DecimalDegreesInputLabel.Text = "º"
        '
        'MinutesOutputLabel
        '
        Me.MinutesOutputLabel.AutoSize = True
        Me.MinutesOutputLabel.Location = New System.Drawing.Point(137, 47)
        Me.MinutesOutputLabel.Name = "MinutesOutputLabel"
        Me.MinutesOutputLabel.Size = New System.Drawing.Size(11, 13)
        Me.MinutesOutputLabel.TabIndex = 15
        Me.MinutesOutputLabel.Text = "′"
        '
        'DecimalDegreesInput
        '
        Me.DecimalDegreesInput.Location = New System.Drawing.Point(6, 20)
        Me.DecimalDegreesInput.Name = "DecimalDegreesInput"
        Me.DecimalDegreesInput.Size = New System.Drawing.Size(125, 21)
        Me.DecimalDegreesInput.TabIndex = 10
        '
        'DegreesOutputLabel
        '
        Me.DegreesOutputLabel.AutoSize = True
        Me.DegreesOutputLabel.Location = New System.Drawing.Point(62, 47)
        Me.DegreesOutputLabel.Name = "DegreesOutputLabel"
        Me.DegreesOutputLabel.Size = New System.Drawing.Size(13, 13)
        Me.DegreesOutputLabel.TabIndex = 13
        Me.DegreesOutputLabel.Text = "º"
        '
        'DegreesOutput
        '
        Me.DegreesOutput.Location = New System.Drawing.Point(6, 47)
        Me.DegreesOutput.Name = "DegreesOutput"
        Me.DegreesOutput.ReadOnly = True
        Me.DegreesOutput.Size = New System.Drawing.Size(50, 21)
        Me.DegreesOutput.TabIndex = 12
        '
        'SecondsOutput
        '
        Me.SecondsOutput.Location = New System.Drawing.Point(154, 47)
        Me.SecondsOutput.Name = "SecondsOutput"
        Me.SecondsOutput.ReadOnly = True
        Me.SecondsOutput.Size = New System.Drawing.Size(60, 21)
        Me.SecondsOutput.TabIndex = 16
        '
        'MinutesOutput
        '
        Me.MinutesOutput.Location = New System.Drawing.Point(81, 47)
        Me.MinutesOutput.Name = "MinutesOutput"
        Me.MinutesOutput.ReadOnly = True
        Me.MinutesOutput.Size = New System.Drawing.Size(50, 21)
        Me.MinutesOutput.TabIndex = 14
        '
        'DegreesConversionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 176)
        Me.Controls.Add(Me.DecimalDegreesBox)
        Me.Controls.Add(Me.DegreesMinutesSecondsBox)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximumSize = New System.Drawing.Size(300, 200)
        Me.MinimumSize = New System.Drawing.Size(300, 200)
        Me.Name = "DegreesConversionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Конвертор"
        Me.TopMost = True
        Me.DegreesMinutesSecondsBox.ResumeLayout(False)
        Me.DegreesMinutesSecondsBox.PerformLayout()
        Me.DecimalDegreesBox.ResumeLayout(False)
        Me.DecimalDegreesBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DegreesMinutesSecondsBox As System.Windows.Forms.GroupBox
    Friend WithEvents DecimalDegreesBox As System.Windows.Forms.GroupBox
    Friend WithEvents SecondsInputLabel As System.Windows.Forms.Label
    Friend WithEvents MinutesInputLabel As System.Windows.Forms.Label
    Friend WithEvents DegreesInputLabel As System.Windows.Forms.Label
    Friend WithEvents SecondsInput As System.Windows.Forms.TextBox
    Friend WithEvents MinutesInput As System.Windows.Forms.TextBox
    Friend WithEvents DegreesInput As System.Windows.Forms.TextBox
    Friend WithEvents DecimalDegreesInputLabel As System.Windows.Forms.Label
    Friend WithEvents DecimalDegreesInput As System.Windows.Forms.TextBox
    Friend WithEvents DecimalDegreesOutput As System.Windows.Forms.TextBox
    Friend WithEvents DecimalDegreesOutputLabel As System.Windows.Forms.Label
    Friend WithEvents SecondsOutputLabel As System.Windows.Forms.Label
    Friend WithEvents MinutesOutputLabel As System.Windows.Forms.Label
    Friend WithEvents DegreesOutputLabel As System.Windows.Forms.Label
    Friend WithEvents DegreesOutput As System.Windows.Forms.TextBox
    Friend WithEvents SecondsOutput As System.Windows.Forms.TextBox
    Friend WithEvents MinutesOutput As System.Windows.Forms.TextBox
End Class
End Namespace
