Namespace GaussKruger
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.OpenFD = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.itmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.itmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.itmConverter = New System.Windows.Forms.ToolStripMenuItem()
        Me.itmDegreesConverter = New System.Windows.Forms.ToolStripMenuItem()
        Me.itmHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.itmAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.itmLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.itmHomePage = New System.Windows.Forms.ToolStripMenuItem()
        Me.itmGooglePlus = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ДобавянеНаТочкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStrip()
        Me.btnAddPoints = New System.Windows.Forms.ToolStripButton()
        Me.btnTransformation = New System.Windows.Forms.ToolStripButton()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnAddNewEllipsoid = New System.Windows.Forms.ToolStripButton()
        Me.btnEditEllipsoid = New System.Windows.Forms.ToolStripButton()
        Me.btnDeleteEllipsoid = New System.Windows.Forms.ToolStripButton()
        Me.btnApplyChanges = New System.Windows.Forms.ToolStripButton()
        Me.txtResult = New System.Windows.Forms.RichTextBox()
        Me.frmParameters = New System.Windows.Forms.GroupBox()
        Me.lblSemiMajorAxisUnits = New System.Windows.Forms.Label()
        Me.txtEquatorialRadius = New System.Windows.Forms.TextBox()
        Me.lblEquatorialRadius = New System.Windows.Forms.Label()
        Me.lblPolarRadius = New System.Windows.Forms.Label()
        Me.frmOptions = New System.Windows.Forms.GroupBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.lblEllipsoid = New System.Windows.Forms.Label()
        Me.cboEllipsoid = New System.Windows.Forms.ComboBox()
        Me.txtPolarRadius = New System.Windows.Forms.TextBox()
        Me.lblSemiMinorAxisUnits = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MainMenu.SuspendLayout()
        Me.ToolsMenu.SuspendLayout()
        Me.frmParameters.SuspendLayout()
        Me.frmOptions.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFD
        '
        '
        'SaveFD
        '
        '
        'MainMenu
        '
        Me.MainMenu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.itmFile, Me.itmConverter, Me.itmHelp})
        Me.MainMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.ShowItemToolTips = True
        Me.MainMenu.Size = New System.Drawing.Size(794, 24)
        Me.MainMenu.TabIndex = 0
        Me.MainMenu.Text = "Главно меню"
        '
        'itmFile
        '
        Me.itmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.itmClose})
        Me.itmFile.Name = "itmFile"
        Me.itmFile.Size = New System.Drawing.Size(49, 20)
        Me.itmFile.Text = "Файл"
        '
        'itmClose
        '
        Me.itmClose.Image = Global.My.Resources.Resources.Close
        Me.itmClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itmClose.Name = "itmClose"
        Me.itmClose.Size = New System.Drawing.Size(129, 30)
        Me.itmClose.Text = "Изход"
        Me.itmClose.ToolTipText = "Затваряне на приложението"
        '
        'itmConverter
        '
        Me.itmConverter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.itmDegreesConverter})
        Me.itmConverter.Name = "itmConverter"
        Me.itmConverter.Size = New System.Drawing.Size(102, 20)
        Me.itmConverter.Text = "Конвертиране"
        '
        'itmDegreesConverter
        '
        Me.itmDegreesConverter.Image = Global.My.Resources.Resources.Calculator
        Me.itmDegreesConverter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itmDegreesConverter.Name = "itmDegreesConverter"
        Me.itmDegreesConverter.Size = New System.Drawing.Size(183, 30)
        Me.itmDegreesConverter.Text = "D M S <-> DEG"
        Me.itmDegreesConverter.ToolTipText = "Преобразуване на градуси минути секунди в десетични градуси и обратно"
        '
        'itmHelp
        '
        Me.itmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.itmAbout, Me.itmLinks})
        Me.itmHelp.Name = "itmHelp"
        Me.itmHelp.Size = New System.Drawing.Size(58, 20)
        Me.itmHelp.Text = "Помощ"
        '
        'itmAbout
        '
        Me.itmAbout.Image = Global.My.Resources.Resources.Help
        Me.itmAbout.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itmAbout.Name = "itmAbout"
        Me.itmAbout.Size = New System.Drawing.Size(177, 30)
        Me.itmAbout.Text = "За програмата"
        '
        'itmLinks
        '
        Me.itmLinks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.itmHomePage, Me.itmGooglePlus})
        Me.itmLinks.Image = Global.My.Resources.Resources.Links
        Me.itmLinks.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itmLinks.Name = "itmLinks"
        Me.itmLinks.Size = New System.Drawing.Size(177, 30)
        Me.itmLinks.Text = "Връзки"
        Me.itmLinks.ToolTipText = "Връзки към интернет страници"
        '
        'itmHomePage
        '
        Me.itmHomePage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.itmHomePage.Image = Global.My.Resources.Resources.HomePage
        Me.itmHomePage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itmHomePage.Name = "itmHomePage"
        Me.itmHomePage.Size = New System.Drawing.Size(180, 30)
        Me.itmHomePage.Text = "freeware-home.example"
        Me.itmHomePage.ToolTipText = "freeware-home.example - Свободен софтуер"
        '
        'itmGooglePlus
        '
        Me.itmGooglePlus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.itmGooglePlus.Image = Global.My.Resources.Resources.GooglePlus
        Me.itmGooglePlus.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.itmGooglePlus.Name = "itmGooglePlus"
        Me.itmGooglePlus.Size = New System.Drawing.Size(180, 30)
        Me.itmGooglePlus.Text = "Google+"
        Me.itmGooglePlus.ToolTipText = "Профил в Google+"
        '
        'InputData
        '
        Me.InputData.Name = "InputData"
        Me.InputData.Size = New System.Drawing.Size(197, 22)
        Me.InputData.Text = "Добавяне на точки"
        '
        'ДобавянеНаТочкиToolStripMenuItem
        '
        Me.ДобавянеНаТочкиToolStripMenuItem.Name = "ДобавянеНаТочкиToolStripMenuItem"
        Me.ДобавянеНаТочкиToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ДобавянеНаТочкиToolStripMenuItem.Text = "Добавяне на точки"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAddPoints, Me.btnTransformation, Me.btnSave, Me.ToolStripSeparator1, Me.btnAddNewEllipsoid, Me.btnEditEllipsoid, Me.btnDeleteEllipsoid, Me.btnApplyChanges})
        Me.ToolsMenu.Location = New System.Drawing.Point(0, 24)
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(794, 31)
        Me.ToolsMenu.TabIndex = 1
        '
        'btnAddPoints
        '
        Me.btnAddPoints.Image = Global.My.Resources.Resources.Add
        Me.btnAddPoints.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAddPoints.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddPoints.Name = "btnAddPoints"
        Me.btnAddPoints.Size = New System.Drawing.Size(70, 28)
        Me.btnAddPoints.Text = "Точки"
        '
        'btnTransformation
        '
        Me.btnTransformation.Image = Global.My.Resources.Resources.Transformation
        Me.btnTransformation.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnTransformation.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTransformation.Name = "btnTransformation"
        Me.btnTransformation.Size = New System.Drawing.Size(128, 28)
        Me.btnTransformation.Text = "Трансформация"
        '
        'btnSave
        '
        Me.btnSave.Image = Global.My.Resources.Resources.Save
        Me.btnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(129, 28)
        Me.btnSave.Text = "Запис във файл"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'btnAddNewEllipsoid
        '
        Me.btnAddNewEllipsoid.Image = Global.My.Resources.Resources.AddEllipsoid
        Me.btnAddNewEllipsoid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnAddNewEllipsoid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnAddNewEllipsoid.Name = "btnAddNewEllipsoid"
        Me.btnAddNewEllipsoid.Size = New System.Drawing.Size(92, 28)
        Me.btnAddNewEllipsoid.Text = "Добавяне"
        '
        'btnEditEllipsoid
        '
        Me.btnEditEllipsoid.Image = Global.My.Resources.Resources.EditEllipsoid
        Me.btnEditEllipsoid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnEditEllipsoid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnEditEllipsoid.Name = "btnEditEllipsoid"
        Me.btnEditEllipsoid.Size = New System.Drawing.Size(111, 28)
        Me.btnEditEllipsoid.Text = "Редактиране"
        '
        'btnDeleteEllipsoid
        '
        Me.btnDeleteEllipsoid.Image = Global.My.Resources.Resources.DeleteEllipsoid
        Me.btnDeleteEllipsoid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDeleteEllipsoid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDeleteEllipsoid.Name = "btnDeleteEllipsoid"
        Me.btnDeleteEllipsoid.Size = New System.Drawing.Size(96, 28)
        Me.btnDeleteEllipsoid.Text = "Изтриване"
        '
        'btnApplyChanges
        '
        Me.btnApplyChanges.Image = Global.My.Resources.Resources.Apply
        Me.btnApplyChanges.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnApplyChanges.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnApplyChanges.Name = "btnApplyChanges"
        Me.btnApplyChanges.Size = New System.Drawing.Size(69, 28)
        Me.btnApplyChanges.Text = "Запис"
        '
        'txtResult
        '
        Me.txtResult.AutoWordSelection = True
        Me.txtResult.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtResult.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtResult.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.txtResult.Location = New System.Drawing.Point(12, 113)
        Me.txtResult.Margin = New System.Windows.Forms.Padding(1)
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ReadOnly = True
        Me.txtResult.Size = New System.Drawing.Size(770, 325)
        Me.txtResult.TabIndex = 15
        Me.txtResult.Text = ""
        '
        'frmParameters
        '
        Me.frmParameters.Controls.Add(Me.lblSemiMajorAxisUnits)
        Me.frmParameters.Controls.Add(Me.txtEquatorialRadius)
        Me.frmParameters.Controls.Add(Me.lblEquatorialRadius)
        Me.frmParameters.Location = New System.Drawing.Point(426, 58)
        Me.frmParameters.Name = "frmParameters"
        Me.frmParameters.Size = New System.Drawing.Size(175, 50)
        Me.frmParameters.TabIndex = 7
        Me.frmParameters.TabStop = False
        Me.frmParameters.Text = "Голяма полуос"
        '
        'lblSemiMajorAxisUnits
        '
        Me.lblSemiMajorAxisUnits.AutoSize = True
        Me.lblSemiMajorAxisUnits.Location = New System.Drawing.Point(154, 23)
        Me.lblSemiMajorAxisUnits.Name = "lblSemiMajorAxisUnits"
        Me.lblSemiMajorAxisUnits.Size = New System.Drawing.Size(14, 13)
        Me.lblSemiMajorAxisUnits.TabIndex = 10
        Me.lblSemiMajorAxisUnits.Text = "м"
        '
        'txtEquatorialRadius
        '
        Me.txtEquatorialRadius.Location = New System.Drawing.Point(46, 20)
        Me.txtEquatorialRadius.Name = "txtEquatorialRadius"
        Me.txtEquatorialRadius.ReadOnly = True
        Me.txtEquatorialRadius.Size = New System.Drawing.Size(100, 21)
        Me.txtEquatorialRadius.TabIndex = 9
        '
        'lblEquatorialRadius
        '
        Me.lblEquatorialRadius.AutoSize = True
        Me.lblEquatorialRadius.Location = New System.Drawing.Point(7, 23)
        Me.lblEquatorialRadius.Name = "lblEquatorialRadius"
        Me.lblEquatorialRadius.Size = New System.Drawing.Size(31, 13)
        Me.lblEquatorialRadius.TabIndex = 8
        Me.lblEquatorialRadius.Tag = ""
        Me.lblEquatorialRadius.Text = "a = "
        '
        'lblPolarRadius
        '
        Me.lblPolarRadius.AutoSize = True
        Me.lblPolarRadius.Location = New System.Drawing.Point(9, 23)
        Me.lblPolarRadius.Name = "lblPolarRadius"
        Me.lblPolarRadius.Size = New System.Drawing.Size(31, 13)
        Me.lblPolarRadius.TabIndex = 12
        Me.lblPolarRadius.Text = "b = "
        '
        'frmOptions
        '
        Me.frmOptions.Controls.Add(Me.lblType)
        Me.frmOptions.Controls.Add(Me.cboType)
        Me.frmOptions.Controls.Add(Me.lblEllipsoid)
        Me.frmOptions.Controls.Add(Me.cboEllipsoid)
        Me.frmOptions.Location = New System.Drawing.Point(10, 58)
        Me.frmOptions.Name = "frmOptions"
        Me.frmOptions.Size = New System.Drawing.Size(410, 50)
        Me.frmOptions.TabIndex = 2
        Me.frmOptions.TabStop = False
        Me.frmOptions.Text = "Настройки"
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(9, 23)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(49, 13)
        Me.lblType.TabIndex = 3
        Me.lblType.Text = "Ивици:"
        '
        'cboType
        '
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.FormattingEnabled = True
        Me.cboType.Items.AddRange(New Object() {"3", "6"})
        Me.cboType.Location = New System.Drawing.Point(64, 20)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(100, 21)
        Me.cboType.TabIndex = 4
        '
        'lblEllipsoid
        '
        Me.lblEllipsoid.AutoSize = True
        Me.lblEllipsoid.Location = New System.Drawing.Point(170, 23)
        Me.lblEllipsoid.Name = "lblEllipsoid"
        Me.lblEllipsoid.Size = New System.Drawing.Size(68, 13)
        Me.lblEllipsoid.TabIndex = 5
        Me.lblEllipsoid.Text = "Елипсоид:"
        '
        'cboEllipsoid
        '
        Me.cboEllipsoid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEllipsoid.FormattingEnabled = True
        Me.cboEllipsoid.Location = New System.Drawing.Point(244, 20)
        Me.cboEllipsoid.Name = "cboEllipsoid"
        Me.cboEllipsoid.Size = New System.Drawing.Size(157, 21)
        Me.cboEllipsoid.TabIndex = 6
        '
        'txtPolarRadius
        '
        Me.txtPolarRadius.Location = New System.Drawing.Point(46, 20)
        Me.txtPolarRadius.Name = "txtPolarRadius"
        Me.txtPolarRadius.ReadOnly = True
        Me.txtPolarRadius.Size = New System.Drawing.Size(100, 21)
        Me.txtPolarRadius.TabIndex = 13
        '
        'lblSemiMinorAxisUnits
        '
        Me.lblSemiMinorAxisUnits.AutoSize = True
        Me.lblSemiMinorAxisUnits.Location = New System.Drawing.Point(152, 23)
        Me.lblSemiMinorAxisUnits.Name = "lblSemiMinorAxisUnits"
        Me.lblSemiMinorAxisUnits.Size = New System.Drawing.Size(14, 13)
        Me.lblSemiMinorAxisUnits.TabIndex = 14
        Me.lblSemiMinorAxisUnits.Text = "м"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblPolarRadius)
        Me.GroupBox1.Controls.Add(Me.lblSemiMinorAxisUnits)
        Me.GroupBox1.Controls.Add(Me.txtPolarRadius)
        Me.GroupBox1.Location = New System.Drawing.Point(607, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(175, 50)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Малка полуос"
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(794, 448)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.frmParameters)
        Me.Controls.Add(Me.frmOptions)
        Me.Controls.Add(Me.txtResult)
        Me.Controls.Add(Me.ToolsMenu)
        Me.Controls.Add(Me.MainMenu)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(800, 480)
        Me.MinimumSize = New System.Drawing.Size(800, 480)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Гаусова проекция"
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.ToolsMenu.ResumeLayout(False)
        Me.ToolsMenu.PerformLayout()
        Me.frmParameters.ResumeLayout(False)
        Me.frmParameters.PerformLayout()
        Me.frmOptions.ResumeLayout(False)
        Me.frmOptions.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents InputData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents itmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents itmConverter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents itmDegreesConverter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents itmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents itmAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДобавянеНаТочкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtResult As System.Windows.Forms.RichTextBox
    Friend WithEvents itmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents frmParameters As System.Windows.Forms.GroupBox
    Friend WithEvents lblEquatorialRadius As System.Windows.Forms.Label
    Friend WithEvents lblPolarRadius As System.Windows.Forms.Label
    Friend WithEvents frmOptions As System.Windows.Forms.GroupBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents lblEllipsoid As System.Windows.Forms.Label
    Friend WithEvents cboEllipsoid As System.Windows.Forms.ComboBox
    Friend WithEvents btnAddPoints As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnTransformation As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtPolarRadius As System.Windows.Forms.TextBox
    Friend WithEvents txtEquatorialRadius As System.Windows.Forms.TextBox
    Friend WithEvents lblSemiMinorAxisUnits As System.Windows.Forms.Label
    Friend WithEvents lblSemiMajorAxisUnits As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents itmLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents itmHomePage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents itmGooglePlus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnAddNewEllipsoid As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnEditEllipsoid As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDeleteEllipsoid As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnApplyChanges As System.Windows.Forms.ToolStripButton
End Class
End Namespace
