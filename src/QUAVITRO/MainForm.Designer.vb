Namespace QUAVITRO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.ItemFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemConversion = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemDegreesConversion = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemHomePage = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemGooglePlusPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ДобавянеНаТочкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenu = New System.Windows.Forms.ToolStrip()
        Me.OpenFileButton = New System.Windows.Forms.ToolStripButton()
        Me.TransformButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ButtonAddNewEllipsoid = New System.Windows.Forms.ToolStripButton()
        Me.ButtonEditExistingEllipsoid = New System.Windows.Forms.ToolStripButton()
        Me.ButtonDeleteExistingEllipsoid = New System.Windows.Forms.ToolStripButton()
        Me.SaveEllipsoidsDataButton = New System.Windows.Forms.ToolStripButton()
        Me.TextLog = New System.Windows.Forms.RichTextBox()
        Me.GroupBoxEllipsoidParameters = New System.Windows.Forms.GroupBox()
        Me.LabelSemiMinorAxisUnits = New System.Windows.Forms.Label()
        Me.LabelSemiMajorAxisUnits = New System.Windows.Forms.Label()
        Me.SemiMinorAxis = New System.Windows.Forms.TextBox()
        Me.LabelSemiMinorAxis = New System.Windows.Forms.Label()
        Me.SemiMajorAxis = New System.Windows.Forms.TextBox()
        Me.LabelSemiMajorAxis = New System.Windows.Forms.Label()
        Me.GroupBoxSettings = New System.Windows.Forms.GroupBox()
        Me.LabelZoneType = New System.Windows.Forms.Label()
        Me.ZoneType = New System.Windows.Forms.ComboBox()
        Me.LabelEllipsoidList = New System.Windows.Forms.Label()
        Me.EllipsoidsList = New System.Windows.Forms.ComboBox()
        Me.MainMenu.SuspendLayout()
        Me.ToolsMenu.SuspendLayout()
        Me.GroupBoxEllipsoidParameters.SuspendLayout()
        Me.GroupBoxSettings.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.Filter = "Текстови файлове (*.txt)|*.txt"
        Me.OpenFileDialog.Title = "Отваряне на файл:"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = "Текстови файлове (*.txt)|*.txt"
        Me.SaveFileDialog.Title = "Записване на файл:"
        '
        'MainMenu
        '
        Me.MainMenu.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemFile, Me.ItemConversion, Me.ItemHelp})
        Me.MainMenu.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.ShowItemToolTips = True
        Me.MainMenu.Size = New System.Drawing.Size(794, 24)
        Me.MainMenu.TabIndex = 0
        Me.MainMenu.Text = "Главно меню"
        '
        'ItemFile
        '
        Me.ItemFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemExit})
        Me.ItemFile.Name = "ItemFile"
        Me.ItemFile.Size = New System.Drawing.Size(49, 20)
        Me.ItemFile.Text = "Файл"
        '
        'ItemExit
        '
        Me.ItemExit.Image = My.Resources.Resources.Close
        Me.ItemExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItemExit.Name = "ItemExit"
        Me.ItemExit.Size = New System.Drawing.Size(129, 30)
        Me.ItemExit.Text = "Изход"
        Me.ItemExit.ToolTipText = "Изход"
        '
        'ItemConversion
        '
        Me.ItemConversion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemDegreesConversion})
        Me.ItemConversion.Name = "ItemConversion"
        Me.ItemConversion.Size = New System.Drawing.Size(102, 20)
        Me.ItemConversion.Text = "Конвертиране"
        '
        'ItemDegreesConversion
        '
        Me.ItemDegreesConversion.Image = My.Resources.Resources.Calculator
        Me.ItemDegreesConversion.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItemDegreesConversion.Name = "ItemDegreesConversion"
        Me.ItemDegreesConversion.Size = New System.Drawing.Size(141, 30)
        Me.ItemDegreesConversion.Text = "Градуси"
        Me.ItemDegreesConversion.ToolTipText = "Преобразуване на градуси минути секунди в десетични градуси и обратно"
        '
        'ItemHelp
        '
        Me.ItemHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemAbout, Me.ItemLinks})
        Me.ItemHelp.Name = "ItemHelp"
        Me.ItemHelp.Size = New System.Drawing.Size(58, 20)
        Me.ItemHelp.Text = "Помощ"
        '
        'ItemAbout
        '
        Me.ItemAbout.Image = My.Resources.Resources.Help
        Me.ItemAbout.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItemAbout.Name = "ItemAbout"
        Me.ItemAbout.Size = New System.Drawing.Size(177, 30)
        Me.ItemAbout.Text = "За програмата"
        '
        'ItemLinks
        '
        Me.ItemLinks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItemHomePage, Me.ItemGooglePlusPage})
        Me.ItemLinks.Image = My.Resources.Resources.Links
        Me.ItemLinks.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItemLinks.Name = "ItemLinks"
        Me.ItemLinks.Size = New System.Drawing.Size(177, 30)
        Me.ItemLinks.Text = "Връзки"
        Me.ItemLinks.ToolTipText = "Връзки към интернет страници"
        '
        'ItemHomePage
        '
        Me.ItemHomePage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ItemHomePage.Image = My.Resources.Resources.HomePage
        Me.ItemHomePage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItemHomePage.Name = "ItemHomePage"
        Me.ItemHomePage.Size = New System.Drawing.Size(180, 30)
        Me.ItemHomePage.Text = "ValleTix.example"
        Me.ItemHomePage.ToolTipText = "ValleTix.example - Свободен софтуер"
        '
        'ItemGooglePlusPage
        '
        Me.ItemGooglePlusPage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ItemGooglePlusPage.Image = My.Resources.Resources.GooglePlus
        Me.ItemGooglePlusPage.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ItemGooglePlusPage.Name = "ItemGooglePlusPage"
        Me.ItemGooglePlusPage.Size = New System.Drawing.Size(180, 30)
        Me.ItemGooglePlusPage.Text = "Google+"
        Me.ItemGooglePlusPage.ToolTipText = "Профил в Google+"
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
        Me.ToolsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFileButton, Me.TransformButton, Me.SaveButton, Me.ToolStripSeparator1, Me.ButtonAddNewEllipsoid, Me.ButtonEditExistingEllipsoid, Me.ButtonDeleteExistingEllipsoid, Me.SaveEllipsoidsDataButton})
        Me.ToolsMenu.Location = New System.Drawing.Point(0, 24)
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(794, 31)
        Me.ToolsMenu.TabIndex = 1
        '
        'OpenFileButton
        '
        Me.OpenFileButton.Image = My.Resources.Resources.Add
        Me.OpenFileButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OpenFileButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenFileButton.Name = "OpenFileButton"
        Me.OpenFileButton.Size = New System.Drawing.Size(70, 28)
        Me.OpenFileButton.Text = "Точки"
        '
        'TransformButton
        '
        Me.TransformButton.Image = My.Resources.Resources.Transformation
        Me.TransformButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TransformButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TransformButton.Name = "TransformButton"
        Me.TransformButton.Size = New System.Drawing.Size(128, 28)
        Me.TransformButton.Text = "Трансформация"
        '
        'SaveButton
        '
        Me.SaveButton.Image = My.Resources.Resources.Save
        Me.SaveButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(129, 28)
        Me.SaveButton.Text = "Запис във файл"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'ButtonAddNewEllipsoid
        '
        Me.ButtonAddNewEllipsoid.Image = My.Resources.Resources.AddEllipsoid
        Me.ButtonAddNewEllipsoid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ButtonAddNewEllipsoid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonAddNewEllipsoid.Name = "ButtonAddNewEllipsoid"
        Me.ButtonAddNewEllipsoid.Size = New System.Drawing.Size(92, 28)
        Me.ButtonAddNewEllipsoid.Text = "Добавяне"
        '
        'ButtonEditExistingEllipsoid
        '
        Me.ButtonEditExistingEllipsoid.Image = My.Resources.Resources.EditEllipsoid
        Me.ButtonEditExistingEllipsoid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ButtonEditExistingEllipsoid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonEditExistingEllipsoid.Name = "ButtonEditExistingEllipsoid"
        Me.ButtonEditExistingEllipsoid.Size = New System.Drawing.Size(111, 28)
        Me.ButtonEditExistingEllipsoid.Text = "Редактиране"
        '
        'ButtonDeleteExistingEllipsoid
        '
        Me.ButtonDeleteExistingEllipsoid.Image = My.Resources.Resources.DeleteEllipsoid
        Me.ButtonDeleteExistingEllipsoid.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ButtonDeleteExistingEllipsoid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonDeleteExistingEllipsoid.Name = "ButtonDeleteExistingEllipsoid"
        Me.ButtonDeleteExistingEllipsoid.Size = New System.Drawing.Size(96, 28)
        Me.ButtonDeleteExistingEllipsoid.Text = "Изтриване"
        '
        'SaveEllipsoidsDataButton
        '
        Me.SaveEllipsoidsDataButton.Image = My.Resources.Resources.Apply
        Me.SaveEllipsoidsDataButton.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SaveEllipsoidsDataButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveEllipsoidsDataButton.Name = "SaveEllipsoidsDataButton"
        Me.SaveEllipsoidsDataButton.Size = New System.Drawing.Size(69, 28)
        Me.SaveEllipsoidsDataButton.Text = "Запис"
        '
        'TextLog
        '
        Me.TextLog.AutoWordSelection = True
        Me.TextLog.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TextLog.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextLog.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextLog.Location = New System.Drawing.Point(12, 112)
        Me.TextLog.Margin = New System.Windows.Forms.Padding(1)
        Me.TextLog.Name = "TextLog"
        Me.TextLog.ReadOnly = True
        Me.TextLog.Size = New System.Drawing.Size(770, 326)
        Me.TextLog.TabIndex = 14
        Me.TextLog.Text = ""
        '
        'GroupBoxEllipsoidParameters
        '
        Me.GroupBoxEllipsoidParameters.Controls.Add(Me.LabelSemiMinorAxisUnits)
        Me.GroupBoxEllipsoidParameters.Controls.Add(Me.LabelSemiMajorAxisUnits)
        Me.GroupBoxEllipsoidParameters.Controls.Add(Me.SemiMinorAxis)
        Me.GroupBoxEllipsoidParameters.Controls.Add(Me.LabelSemiMinorAxis)
        Me.GroupBoxEllipsoidParameters.Controls.Add(Me.SemiMajorAxis)
        Me.GroupBoxEllipsoidParameters.Controls.Add(Me.LabelSemiMajorAxis)
        Me.GroupBoxEllipsoidParameters.Location = New System.Drawing.Point(426, 58)
        Me.GroupBoxEllipsoidParameters.Name = "GroupBoxEllipsoidParameters"
        Me.GroupBoxEllipsoidParameters.Size = New System.Drawing.Size(356, 50)
        Me.GroupBoxEllipsoidParameters.TabIndex = 7
        Me.GroupBoxEllipsoidParameters.TabStop = False
        Me.GroupBoxEllipsoidParameters.Text = "Параметри на елипсоида"
        '
        'LabelSemiMinorAxisUnits
        '
        Me.LabelSemiMinorAxisUnits.AutoSize = True
        Me.LabelSemiMinorAxisUnits.Location = New System.Drawing.Point(324, 23)
        Me.LabelSemiMinorAxisUnits.Name = "LabelSemiMinorAxisUnits"
        Me.LabelSemiMinorAxisUnits.Size = New System.Drawing.Size(14, 13)
        Me.LabelSemiMinorAxisUnits.TabIndex = 13
        Me.LabelSemiMinorAxisUnits.Text = "м"
        '
        'LabelSemiMajorAxisUnits
        '
        Me.LabelSemiMajorAxisUnits.AutoSize = True
        Me.LabelSemiMajorAxisUnits.Location = New System.Drawing.Point(161, 23)
        Me.LabelSemiMajorAxisUnits.Name = "LabelSemiMajorAxisUnits"
        Me.LabelSemiMajorAxisUnits.Size = New System.Drawing.Size(14, 13)
        Me.LabelSemiMajorAxisUnits.TabIndex = 10
        Me.LabelSemiMajorAxisUnits.Text = "м"
        '
        'SemiMinorAxis
        '
        Me.SemiMinorAxis.Location = New System.Drawing.Point(218, 20)
        Me.SemiMinorAxis.Name = "SemiMinorAxis"
        Me.SemiMinorAxis.ReadOnly = True
        Me.SemiMinorAxis.Size = New System.Drawing.Size(100, 21)
        Me.SemiMinorAxis.TabIndex = 12
        '
        'LabelSemiMinorAxis
        '
        Me.LabelSemiMinorAxis.AutoSize = True
        Me.LabelSemiMinorAxis.Location = New System.Drawing.Point(181, 23)
        Me.LabelSemiMinorAxis.Name = "LabelSemiMinorAxis"
        Me.LabelSemiMinorAxis.Size = New System.Drawing.Size(31, 13)
        Me.LabelSemiMinorAxis.TabIndex = 11
        Me.LabelSemiMinorAxis.Text = "b = "
        '
        'SemiMajorAxis
        '
        Me.SemiMajorAxis.Location = New System.Drawing.Point(55, 20)
        Me.SemiMajorAxis.Name = "SemiMajorAxis"
        Me.SemiMajorAxis.ReadOnly = True
        Me.SemiMajorAxis.Size = New System.Drawing.Size(100, 21)
        Me.SemiMajorAxis.TabIndex = 9
        '
        'LabelSemiMajorAxis
        '
        Me.LabelSemiMajorAxis.AutoSize = True
        Me.LabelSemiMajorAxis.Location = New System.Drawing.Point(18, 23)
        Me.LabelSemiMajorAxis.Name = "LabelSemiMajorAxis"
        Me.LabelSemiMajorAxis.Size = New System.Drawing.Size(31, 13)
        Me.LabelSemiMajorAxis.TabIndex = 8
        Me.LabelSemiMajorAxis.Tag = ""
        Me.LabelSemiMajorAxis.Text = "a = "
        '
        'GroupBoxSettings
        '
        Me.GroupBoxSettings.Controls.Add(Me.LabelZoneType)
        Me.GroupBoxSettings.Controls.Add(Me.ZoneType)
        Me.GroupBoxSettings.Controls.Add(Me.LabelEllipsoidList)
        Me.GroupBoxSettings.Controls.Add(Me.EllipsoidsList)
        Me.GroupBoxSettings.Location = New System.Drawing.Point(10, 58)
        Me.GroupBoxSettings.Name = "GroupBoxSettings"
        Me.GroupBoxSettings.Size = New System.Drawing.Size(410, 50)
        Me.GroupBoxSettings.TabIndex = 2
        Me.GroupBoxSettings.TabStop = False
        Me.GroupBoxSettings.Text = "Настройки"
        '
        'LabelZoneType
        '
        Me.LabelZoneType.AutoSize = True
        Me.LabelZoneType.Location = New System.Drawing.Point(9, 23)
        Me.LabelZoneType.Name = "LabelZoneType"
        Me.LabelZoneType.Size = New System.Drawing.Size(49, 13)
        Me.LabelZoneType.TabIndex = 3
        Me.LabelZoneType.Text = "Ивици:"
        '
        'ZoneType
        '
        Me.ZoneType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZoneType.FormattingEnabled = True
        Me.ZoneType.Items.AddRange(New Object() {"3", "6"})
        Me.ZoneType.Location = New System.Drawing.Point(64, 20)
        Me.ZoneType.Name = "ZoneType"
        Me.ZoneType.Size = New System.Drawing.Size(100, 21)
        Me.ZoneType.TabIndex = 4
        '
        'LabelEllipsoidList
        '
        Me.LabelEllipsoidList.AutoSize = True
        Me.LabelEllipsoidList.Location = New System.Drawing.Point(170, 23)
        Me.LabelEllipsoidList.Name = "LabelEllipsoidList"
        Me.LabelEllipsoidList.Size = New System.Drawing.Size(68, 13)
        Me.LabelEllipsoidList.TabIndex = 5
        Me.LabelEllipsoidList.Text = "Елипсоид:"
        '
        'EllipsoidsList
        '
        Me.EllipsoidsList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EllipsoidsList.FormattingEnabled = True
        Me.EllipsoidsList.Location = New System.Drawing.Point(244, 20)
        Me.EllipsoidsList.Name = "EllipsoidsList"
        Me.EllipsoidsList.Size = New System.Drawing.Size(157, 21)
        Me.EllipsoidsList.TabIndex = 6
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(794, 448)
        Me.Controls.Add(Me.GroupBoxEllipsoidParameters)
        Me.Controls.Add(Me.GroupBoxSettings)
        Me.Controls.Add(Me.TextLog)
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
        Me.GroupBoxEllipsoidParameters.ResumeLayout(False)
        Me.GroupBoxEllipsoidParameters.PerformLayout()
        Me.GroupBoxSettings.ResumeLayout(False)
        Me.GroupBoxSettings.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents InputData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemConversion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemDegreesConversion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДобавянеНаТочкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStrip
    Friend WithEvents SaveButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextLog As System.Windows.Forms.RichTextBox
    Friend WithEvents ItemExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBoxEllipsoidParameters As System.Windows.Forms.GroupBox
    Friend WithEvents LabelSemiMajorAxis As System.Windows.Forms.Label
    Friend WithEvents LabelSemiMinorAxis As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSettings As System.Windows.Forms.GroupBox
    Friend WithEvents LabelZoneType As System.Windows.Forms.Label
    Friend WithEvents ZoneType As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEllipsoidList As System.Windows.Forms.Label
    Friend WithEvents EllipsoidsList As System.Windows.Forms.ComboBox
    Friend WithEvents TransformButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SemiMinorAxis As System.Windows.Forms.TextBox
    Friend WithEvents SemiMajorAxis As System.Windows.Forms.TextBox
    Friend WithEvents LabelSemiMinorAxisUnits As System.Windows.Forms.Label
    Friend WithEvents LabelSemiMajorAxisUnits As System.Windows.Forms.Label
    Friend WithEvents ItemLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemHomePage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemGooglePlusPage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonAddNewEllipsoid As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonEditExistingEllipsoid As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonDeleteExistingEllipsoid As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveEllipsoidsDataButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileButton As System.Windows.Forms.ToolStripButton

End Class
End Namespace
