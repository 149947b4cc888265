Namespace GaussKruger
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAbout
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
        Me.lblAppName = New System.Windows.Forms.Label
        Me.txtAppName = New System.Windows.Forms.TextBox
        Me.lblAppVersion = New System.Windows.Forms.Label
        Me.txtAppVersion = New System.Windows.Forms.TextBox
        Me.lblAppDescription = New System.Windows.Forms.Label
        Me.txtAppDescription = New System.Windows.Forms.RichTextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblAppName
        '
        Me.lblAppName.AutoSize = True
        Me.lblAppName.Location = New System.Drawing.Point(47, 15)
        Me.lblAppName.Name = "lblAppName"
        Me.lblAppName.Size = New System.Drawing.Size(34, 13)
        Me.lblAppName.TabIndex = 0
        Me.lblAppName.Text = "Име:"
        '
        'txtAppName
        '
        Me.txtAppName.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtAppName.Location = New System.Drawing.Point(87, 12)
        Me.txtAppName.Name = "txtAppName"
        Me.txtAppName.ReadOnly = True
        Me.txtAppName.Size = New System.Drawing.Size(195, 21)
        Me.txtAppName.TabIndex = 1
        Me.txtAppName.Text = "Гаусова проекция"
        '
        'lblAppVersion
        '
        Me.lblAppVersion.AutoSize = True
        Me.lblAppVersion.Location = New System.Drawing.Point(27, 42)
        Me.lblAppVersion.Name = "lblAppVersion"
        Me.lblAppVersion.Size = New System.Drawing.Size(54, 13)
        Me.lblAppVersion.TabIndex = 2
        Me.lblAppVersion.Text = "Версия:"
        '
        'txtAppVersion
        '
        Me.txtAppVersion.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtAppVersion.Location = New System.Drawing.Point(87, 39)
        Me.txtAppVersion.Name = "txtAppVersion"
        Me.txtAppVersion.ReadOnly = True
        Me.txtAppVersion.Size = New System.Drawing.Size(195, 21)
        Me.txtAppVersion.TabIndex = 3
        Me.txtAppVersion.Text = "1.1"
        '
        'lblAppDescription
        '
        Me.lblAppDescription.AutoSize = True
        Me.lblAppDescription.Location = New System.Drawing.Point(12, 69)
        Me.lblAppDescription.Name = "lblAppDescription"
        Me.lblAppDescription.Size = New System.Drawing.Size(69, 13)
        Me.lblAppDescription.TabIndex = 4
        Me.lblAppDescription.Text = "Описание:"
        '
        'txtAppDescription
        '
        Me.txtAppDescription.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtAppDescription.Location = New System.Drawing.Point(87, 66)
        Me.txtAppDescription.Name = "txtAppDescription"
        Me.txtAppDescription.ReadOnly = True
        Me.txtAppDescription.Size = New System.Drawing.Size(195, 96)
        Me.txtAppDescription.TabIndex = 5
        Me.txtAppDescription.Text = "Програма за трансформиране на координати в гаусова проекция в 3-градусови и 6-гр" & _
            "адусови ивици"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(110, 180)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Затвори"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'FormAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 218)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtAppDescription)
        Me.Controls.Add(Me.lblAppDescription)
        Me.Controls.Add(Me.txtAppVersion)
        Me.Controls.Add(Me.lblAppVersion)
        Me.Controls.Add(Me.txtAppName)
        Me.Controls.Add(Me.lblAppName)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 250)
        Me.MinimumSize = New System.Drawing.Size(300, 250)
        Me.Name = "FormAbout"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "За програмата"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAppName As System.Windows.Forms.Label
    Friend WithEvents txtAppName As System.Windows.Forms.TextBox
    Friend WithEvents lblAppVersion As System.Windows.Forms.Label
    Friend WithEvents txtAppVersion As System.Windows.Forms.TextBox
    Friend WithEvents lblAppDescription As System.Windows.Forms.Label
    Friend WithEvents txtAppDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
End Namespace
