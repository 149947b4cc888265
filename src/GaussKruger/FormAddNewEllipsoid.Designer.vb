Namespace GaussKruger
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAddNewEllipsoid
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
        Me.frmEllipsoid = New System.Windows.Forms.GroupBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.frmParameters = New System.Windows.Forms.GroupBox()
        Me.txtSemiMinorAxis = New System.Windows.Forms.TextBox()
        Me.lblSemiMinorAxis = New System.Windows.Forms.Label()
        Me.txtSemiMajorAxis = New System.Windows.Forms.TextBox()
        Me.lblSemiMajorAxis = New System.Windows.Forms.Label()
        Me.btnAction = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.frmEllipsoid.SuspendLayout()
        Me.frmParameters.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmEllipsoid
        '
        Me.frmEllipsoid.Controls.Add(Me.txtName)
        Me.frmEllipsoid.Controls.Add(Me.lblName)
        Me.frmEllipsoid.Location = New System.Drawing.Point(14, 12)
        Me.frmEllipsoid.Name = "frmEllipsoid"
        Me.frmEllipsoid.Size = New System.Drawing.Size(265, 50)
        Me.frmEllipsoid.TabIndex = 0
        Me.frmEllipsoid.TabStop = False
        Me.frmEllipsoid.Text = "Елипсоид"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(81, 20)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(178, 21)
        Me.txtName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(41, 23)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(34, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Име:"
        '
        'frmParameters
        '
        Me.frmParameters.Controls.Add(Me.txtSemiMinorAxis)
        Me.frmParameters.Controls.Add(Me.lblSemiMinorAxis)
        Me.frmParameters.Controls.Add(Me.txtSemiMajorAxis)
        Me.frmParameters.Controls.Add(Me.lblSemiMajorAxis)
        Me.frmParameters.Location = New System.Drawing.Point(14, 68)
        Me.frmParameters.Name = "frmParameters"
        Me.frmParameters.Size = New System.Drawing.Size(265, 70)
        Me.frmParameters.TabIndex = 1
        Me.frmParameters.TabStop = False
        Me.frmParameters.Text = "Параметри"
        '
        'txtSemiMinorAxis
        '
        Me.txtSemiMinorAxis.Location = New System.Drawing.Point(110, 41)
        Me.txtSemiMinorAxis.Name = "txtSemiMinorAxis"
        Me.txtSemiMinorAxis.Size = New System.Drawing.Size(149, 21)
        Me.txtSemiMinorAxis.TabIndex = 3
        '
        'lblSemiMinorAxis
        '
        Me.lblSemiMinorAxis.AutoSize = True
        Me.lblSemiMinorAxis.Location = New System.Drawing.Point(10, 44)
        Me.lblSemiMinorAxis.Name = "lblSemiMinorAxis"
        Me.lblSemiMinorAxis.Size = New System.Drawing.Size(94, 13)
        Me.lblSemiMinorAxis.TabIndex = 2
        Me.lblSemiMinorAxis.Text = "Малка полуос:"
        '
        'txtSemiMajorAxis
        '
        Me.txtSemiMajorAxis.Location = New System.Drawing.Point(110, 14)
        Me.txtSemiMajorAxis.Name = "txtSemiMajorAxis"
        Me.txtSemiMajorAxis.Size = New System.Drawing.Size(149, 21)
        Me.txtSemiMajorAxis.TabIndex = 1
        '
        'lblSemiMajorAxis
        '
        Me.lblSemiMajorAxis.AutoSize = True
        Me.lblSemiMajorAxis.Location = New System.Drawing.Point(6, 17)
        Me.lblSemiMajorAxis.Name = "lblSemiMajorAxis"
        Me.lblSemiMajorAxis.Size = New System.Drawing.Size(98, 13)
        Me.lblSemiMajorAxis.TabIndex = 0
        Me.lblSemiMajorAxis.Text = "Голяма полуос:"
        '
        'btnAction
        '
        Me.btnAction.Location = New System.Drawing.Point(14, 144)
        Me.btnAction.Name = "btnAction"
        Me.btnAction.Size = New System.Drawing.Size(75, 23)
        Me.btnAction.TabIndex = 2
        Me.btnAction.Text = "Действие"
        Me.btnAction.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(204, 144)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Отказ"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FormAddNewEllipsoid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 178)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAction)
        Me.Controls.Add(Me.frmParameters)
        Me.Controls.Add(Me.frmEllipsoid)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 210)
        Me.MinimumSize = New System.Drawing.Size(300, 210)
        Me.Name = "FormAddNewEllipsoid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Добавяне на елипсоид"
        Me.frmEllipsoid.ResumeLayout(False)
        Me.frmEllipsoid.PerformLayout()
        Me.frmParameters.ResumeLayout(False)
        Me.frmParameters.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmEllipsoid As System.Windows.Forms.GroupBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents frmParameters As System.Windows.Forms.GroupBox
    Friend WithEvents txtSemiMinorAxis As System.Windows.Forms.TextBox
    Friend WithEvents lblSemiMinorAxis As System.Windows.Forms.Label
    Friend WithEvents txtSemiMajorAxis As System.Windows.Forms.TextBox
    Friend WithEvents lblSemiMajorAxis As System.Windows.Forms.Label
    Friend WithEvents btnAction As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
End Namespace
