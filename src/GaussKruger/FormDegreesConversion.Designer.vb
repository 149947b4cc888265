Namespace GaussKruger
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDegreesConversion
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
        Me.frmDMS = New System.Windows.Forms.GroupBox
        Me.lblToDecimalDegrees = New System.Windows.Forms.Label
        Me.txtToDecimalDegrees = New System.Windows.Forms.TextBox
        Me.lblFromSeconds = New System.Windows.Forms.Label
        Me.lblFromMinutes = New System.Windows.Forms.Label
        Me.lblFromDegrees = New System.Windows.Forms.Label
        Me.txtFromSeconds = New System.Windows.Forms.TextBox
        Me.txtFromMinutes = New System.Windows.Forms.TextBox
        Me.txtFromDegrees = New System.Windows.Forms.TextBox
        Me.frmDegrees = New System.Windows.Forms.GroupBox
        Me.lblToSeconds = New System.Windows.Forms.Label
        Me.lblFromDecimalDegrees = New System.Windows.Forms.Label
        Me.lblToMinutes = New System.Windows.Forms.Label
        Me.txtFromDecimalDegrees = New System.Windows.Forms.TextBox
        Me.lblToDegrees = New System.Windows.Forms.Label
        Me.txtToDegrees = New System.Windows.Forms.TextBox
        Me.txtToSeconds = New System.Windows.Forms.TextBox
        Me.txtToMinutes = New System.Windows.Forms.TextBox
        Me.frmDMS.SuspendLayout()
        Me.frmDegrees.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmDMS
        '
        Me.frmDMS.Controls.Add(Me.lblToDecimalDegrees)
        Me.frmDMS.Controls.Add(Me.txtToDecimalDegrees)
        Me.frmDMS.Controls.Add(Me.lblFromSeconds)
        Me.frmDMS.Controls.Add(Me.lblFromMinutes)
        Me.frmDMS.Controls.Add(Me.lblFromDegrees)
        Me.frmDMS.Controls.Add(Me.txtFromSeconds)
        Me.frmDMS.Controls.Add(Me.txtFromMinutes)
        Me.frmDMS.Controls.Add(Me.txtFromDegrees)
        Me.frmDMS.Location = New System.Drawing.Point(12, 10)
        Me.frmDMS.Name = "frmDMS"
        Me.frmDMS.Size = New System.Drawing.Size(270, 75)
        Me.frmDMS.TabIndex = 0
        Me.frmDMS.TabStop = False
        Me.frmDMS.Text = "Градуси Минути Секунди"
        '
        'lblToDecimalDegrees
        '
        Me.lblToDecimalDegrees.AutoSize = True
        Me.lblToDecimalDegrees.Location = New System.Drawing.Point(137, 47)
        Me.lblToDecimalDegrees.Name = "lblToDecimalDegrees"
        Me.lblToDecimalDegrees.Size = New System.Drawing.Size(13, 13)
        Me.lblToDecimalDegrees.TabIndex = 8
        Me.lblToDecimalDegrees.Text = "º"
        '
        'txtToDecimalDegrees
        '
        Me.txtToDecimalDegrees.Location = New System.Drawing.Point(6, 47)
        Me.txtToDecimalDegrees.Name = "txtToDecimalDegrees"
        Me.txtToDecimalDegrees.ReadOnly = True
        Me.txtToDecimalDegrees.Size = New System.Drawing.Size(125, 21)
        Me.txtToDecimalDegrees.TabIndex = 7
        '
        'lblFromSeconds
        '
        Me.lblFromSeconds.AutoSize = True
        Me.lblFromSeconds.Location = New System.Drawing.Point(220, 20)
        Me.lblFromSeconds.Name = "lblFromSeconds"
        Me.lblFromSeconds.Size = New System.Drawing.Size(13, 13)
        Me.lblFromSeconds.TabIndex = 6
        Me.lblFromSeconds.Text = "″"
        '
        'lblFromMinutes
        '
        Me.lblFromMinutes.AutoSize = True
        Me.lblFromMinutes.Location = New System.Drawing.Point(137, 20)
        Me.lblFromMinutes.Name = "lblFromMinutes"
        Me.lblFromMinutes.Size = New System.Drawing.Size(11, 13)
        Me.lblFromMinutes.TabIndex = 4
        Me.lblFromMinutes.Text = "′"
        '
        'lblFromDegrees
        '
        Me.lblFromDegrees.AutoSize = True
        Me.lblFromDegrees.Location = New System.Drawing.Point(62, 20)
        Me.lblFromDegrees.Name = "lblFromDegrees"
        Me.lblFromDegrees.Size = New System.Drawing.Size(13, 13)
        Me.lblFromDegrees.TabIndex = 2
        Me.lblFromDegrees.Text = "º"
        '
        'txtFromSeconds
        '
        Me.txtFromSeconds.Location = New System.Drawing.Point(154, 20)
        Me.txtFromSeconds.Name = "txtFromSeconds"
        Me.txtFromSeconds.Size = New System.Drawing.Size(60, 21)
        Me.txtFromSeconds.TabIndex = 5
        '
        'txtFromMinutes
        '
        Me.txtFromMinutes.Location = New System.Drawing.Point(81, 20)
        Me.txtFromMinutes.Name = "txtFromMinutes"
        Me.txtFromMinutes.Size = New System.Drawing.Size(50, 21)
        Me.txtFromMinutes.TabIndex = 3
        '
        'txtFromDegrees
        '
        Me.txtFromDegrees.Location = New System.Drawing.Point(6, 20)
        Me.txtFromDegrees.Name = "txtFromDegrees"
        Me.txtFromDegrees.Size = New System.Drawing.Size(50, 21)
        Me.txtFromDegrees.TabIndex = 1
        '
        'frmDegrees
        '
        Me.frmDegrees.Controls.Add(Me.lblToSeconds)
        Me.frmDegrees.Controls.Add(Me.lblFromDecimalDegrees)
        Me.frmDegrees.Controls.Add(Me.lblToMinutes)
        Me.frmDegrees.Controls.Add(Me.txtFromDecimalDegrees)
        Me.frmDegrees.Controls.Add(Me.lblToDegrees)
        Me.frmDegrees.Controls.Add(Me.txtToDegrees)
        Me.frmDegrees.Controls.Add(Me.txtToSeconds)
        Me.frmDegrees.Controls.Add(Me.txtToMinutes)
        Me.frmDegrees.Location = New System.Drawing.Point(12, 91)
        Me.frmDegrees.Name = "frmDegrees"
        Me.frmDegrees.Size = New System.Drawing.Size(270, 75)
        Me.frmDegrees.TabIndex = 9
        Me.frmDegrees.TabStop = False
        Me.frmDegrees.Text = "Градуси"
        '
        'lblToSeconds
        '
        Me.lblToSeconds.AutoSize = True
        Me.lblToSeconds.Location = New System.Drawing.Point(220, 47)
        Me.lblToSeconds.Name = "lblToSeconds"
        Me.lblToSeconds.Size = New System.Drawing.Size(13, 13)
        Me.lblToSeconds.TabIndex = 17
        Me.lblToSeconds.Text = "″"
        '
        'lblFromDecimalDegrees
        '
        Me.lblFromDecimalDegrees.AutoSize = True
        Me.lblFromDecimalDegrees.Location = New System.Drawing.Point(137, 20)
        Me.lblFromDecimalDegrees.Name = "lblFromDecimalDegrees"
        Me.lblFromDecimalDegrees.Size = New System.Drawing.Size(13, 13)
        Me.lblFromDecimalDegrees.TabIndex = 11
        Me.lblFromDecimalDegrees.Text = "º"
        '
        'lblToMinutes
        '
        Me.lblToMinutes.AutoSize = True
        Me.lblToMinutes.Location = New System.Drawing.Point(137, 47)
        Me.lblToMinutes.Name = "lblToMinutes"
        Me.lblToMinutes.Size = New System.Drawing.Size(11, 13)
        Me.lblToMinutes.TabIndex = 15
        Me.lblToMinutes.Text = "′"
        '
        'txtFromDecimalDegrees
        '
        Me.txtFromDecimalDegrees.Location = New System.Drawing.Point(6, 20)
        Me.txtFromDecimalDegrees.Name = "txtFromDecimalDegrees"
        Me.txtFromDecimalDegrees.Size = New System.Drawing.Size(125, 21)
        Me.txtFromDecimalDegrees.TabIndex = 10
        '
        'lblToDegrees
        '
        Me.lblToDegrees.AutoSize = True
        Me.lblToDegrees.Location = New System.Drawing.Point(62, 47)
        Me.lblToDegrees.Name = "lblToDegrees"
        Me.lblToDegrees.Size = New System.Drawing.Size(13, 13)
        Me.lblToDegrees.TabIndex = 13
        Me.lblToDegrees.Text = "º"
        '
        'txtToDegrees
        '
        Me.txtToDegrees.Location = New System.Drawing.Point(6, 47)
        Me.txtToDegrees.Name = "txtToDegrees"
        Me.txtToDegrees.ReadOnly = True
        Me.txtToDegrees.Size = New System.Drawing.Size(50, 21)
        Me.txtToDegrees.TabIndex = 12
        '
        'txtToSeconds
        '
        Me.txtToSeconds.Location = New System.Drawing.Point(154, 47)
        Me.txtToSeconds.Name = "txtToSeconds"
        Me.txtToSeconds.ReadOnly = True
        Me.txtToSeconds.Size = New System.Drawing.Size(60, 21)
        Me.txtToSeconds.TabIndex = 16
        '
        'txtToMinutes
        '
        Me.txtToMinutes.Location = New System.Drawing.Point(81, 47)
        Me.txtToMinutes.Name = "txtToMinutes"
        Me.txtToMinutes.ReadOnly = True
        Me.txtToMinutes.Size = New System.Drawing.Size(50, 21)
        Me.txtToMinutes.TabIndex = 14
        '
        'DegreesConversion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 176)
        Me.Controls.Add(Me.frmDegrees)
        Me.Controls.Add(Me.frmDMS)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximumSize = New System.Drawing.Size(300, 200)
        Me.MinimumSize = New System.Drawing.Size(300, 200)
        Me.Name = "DegreesConversion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Конвертор"
        Me.TopMost = True
        Me.frmDMS.ResumeLayout(False)
        Me.frmDMS.PerformLayout()
        Me.frmDegrees.ResumeLayout(False)
        Me.frmDegrees.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmDMS As System.Windows.Forms.GroupBox
    Friend WithEvents frmDegrees As System.Windows.Forms.GroupBox
    Friend WithEvents lblFromSeconds As System.Windows.Forms.Label
    Friend WithEvents lblFromMinutes As System.Windows.Forms.Label
    Friend WithEvents lblFromDegrees As System.Windows.Forms.Label
    Friend WithEvents txtFromSeconds As System.Windows.Forms.TextBox
    Friend WithEvents txtFromMinutes As System.Windows.Forms.TextBox
    Friend WithEvents txtFromDegrees As System.Windows.Forms.TextBox
    Friend WithEvents lblFromDecimalDegrees As System.Windows.Forms.Label
    Friend WithEvents txtFromDecimalDegrees As System.Windows.Forms.TextBox
    Friend WithEvents txtToDecimalDegrees As System.Windows.Forms.TextBox
    Friend WithEvents lblToDecimalDegrees As System.Windows.Forms.Label
    Friend WithEvents lblToSeconds As System.Windows.Forms.Label
    Friend WithEvents lblToMinutes As System.Windows.Forms.Label
    Friend WithEvents lblToDegrees As System.Windows.Forms.Label
    Friend WithEvents txtToDegrees As System.Windows.Forms.TextBox
    Friend WithEvents txtToSeconds As System.Windows.Forms.TextBox
    Friend WithEvents txtToMinutes As System.Windows.Forms.TextBox
End Class
End Namespace
