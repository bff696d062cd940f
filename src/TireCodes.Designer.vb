<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TireCodes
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TireCodes))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveAndExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableHelpBalloonsOptionMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewChangeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuitemUpdates = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.buttonSaveExit = New System.Windows.Forms.Button()
        Me.labelTitleDesc = New System.Windows.Forms.Label()
        Me.buttonExit = New System.Windows.Forms.Button()
        Me.labelTitle = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.comboboxType = New System.Windows.Forms.ComboBox()
        Me.comboboxWidth = New System.Windows.Forms.ComboBox()
        Me.buttonCalculate = New System.Windows.Forms.Button()
        Me.comboboxAspect = New System.Windows.Forms.ComboBox()
        Me.comboboxConstruction = New System.Windows.Forms.ComboBox()
        Me.comboboxLoad = New System.Windows.Forms.ComboBox()
        Me.comboboxSpeed = New System.Windows.Forms.ComboBox()
        Me.comboboxConditions = New System.Windows.Forms.ComboBox()
        Me.textboxDOT = New System.Windows.Forms.TextBox()
        Me.buttonPrint = New System.Windows.Forms.Button()
        Me.comboboxRimDiameter = New System.Windows.Forms.ComboBox()
        Me.textboxMarkings = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.labelTpe = New System.Windows.Forms.Label()
        Me.labelWidth = New System.Windows.Forms.Label()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.TireCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.labelAspect = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.textboxSlash = New System.Windows.Forms.TextBox()
        Me.labelDOT = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.labelProgNameVersion = New System.Windows.Forms.Label()
        Me.labelALRORIO = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.labelDispDOT = New System.Windows.Forms.Label()
        Me.textboxDispDOT = New System.Windows.Forms.TextBox()
        Me.labelDispConditions = New System.Windows.Forms.Label()
        Me.textboxDispConditions = New System.Windows.Forms.TextBox()
        Me.textboxDispConstruction = New System.Windows.Forms.TextBox()
        Me.labelDispTireHeight = New System.Windows.Forms.Label()
        Me.textboxDispSpeed = New System.Windows.Forms.TextBox()
        Me.textboxDispLoad = New System.Windows.Forms.TextBox()
        Me.textboxDispTireHeight = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.labelDispLoad = New System.Windows.Forms.Label()
        Me.labelDispRimDiameter = New System.Windows.Forms.Label()
        Me.labelDispRimToRoad = New System.Windows.Forms.Label()
        Me.labelDispConstruction = New System.Windows.Forms.Label()
        Me.textboxDispRimToRoadHeight = New System.Windows.Forms.TextBox()
        Me.textboxDispRimDiameter = New System.Windows.Forms.TextBox()
        Me.textboxDispAspect = New System.Windows.Forms.TextBox()
        Me.labelDispAspect = New System.Windows.Forms.Label()
        Me.labelDispWidth = New System.Windows.Forms.Label()
        Me.textboxDispWidth = New System.Windows.Forms.TextBox()
        Me.textboxDispType = New System.Windows.Forms.TextBox()
        Me.labelDispType = New System.Windows.Forms.Label()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.labelRegisteredTo = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.DarkGray
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 24)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(724, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegisterToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveAndExitToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.RegisterToolStripMenuItem.Text = "&Register"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(148, 6)
        '
        'SaveAndExitToolStripMenuItem
        '
        Me.SaveAndExitToolStripMenuItem.Name = "SaveAndExitToolStripMenuItem"
        Me.SaveAndExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaveAndExitToolStripMenuItem.Text = "&Save and Exit"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableHelpBalloonsOptionMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'EnableHelpBalloonsOptionMenuItem
        '
        Me.EnableHelpBalloonsOptionMenuItem.Name = "EnableHelpBalloonsOptionMenuItem"
        Me.EnableHelpBalloonsOptionMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.EnableHelpBalloonsOptionMenuItem.Text = "Enable Help Balloons"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewChangeLogToolStripMenuItem, Me.HelpToolStripMenuHelp, Me.ToolStripSeparator2, Me.menuitemUpdates, Me.ToolStripSeparator3, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ViewChangeLogToolStripMenuItem
        '
        Me.ViewChangeLogToolStripMenuItem.Name = "ViewChangeLogToolStripMenuItem"
        Me.ViewChangeLogToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.ViewChangeLogToolStripMenuItem.Text = "View Change Log"
        '
        'HelpToolStripMenuHelp
        '
        Me.HelpToolStripMenuHelp.Name = "HelpToolStripMenuHelp"
        Me.HelpToolStripMenuHelp.Size = New System.Drawing.Size(174, 22)
        Me.HelpToolStripMenuHelp.Text = "TireCodes Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'menuitemUpdates
        '
        Me.menuitemUpdates.Name = "menuitemUpdates"
        Me.menuitemUpdates.Size = New System.Drawing.Size(174, 22)
        Me.menuitemUpdates.Text = "Check for Updates"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(171, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'buttonSaveExit
        '
        Me.buttonSaveExit.BackColor = System.Drawing.Color.LightYellow
        Me.buttonSaveExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonSaveExit.Location = New System.Drawing.Point(535, 765)
        Me.buttonSaveExit.Name = "buttonSaveExit"
        Me.buttonSaveExit.Size = New System.Drawing.Size(156, 23)
        Me.buttonSaveExit.TabIndex = 9
        Me.buttonSaveExit.Text = "Save and Exit"
        Me.ToolTip1.SetToolTip(Me.buttonSaveExit, "Exits TireCodes and saves your last tire settings")
        Me.buttonSaveExit.UseVisualStyleBackColor = False
        '
        'labelTitleDesc
        '
        Me.labelTitleDesc.AutoSize = True
        Me.labelTitleDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelTitleDesc.Location = New System.Drawing.Point(163, 97)
        Me.labelTitleDesc.Name = "labelTitleDesc"
        Me.labelTitleDesc.Size = New System.Drawing.Size(399, 25)
        Me.labelTitleDesc.TabIndex = 33
        Me.labelTitleDesc.Text = "Display Information About Your Tires"
        Me.labelTitleDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'buttonExit
        '
        Me.buttonExit.BackColor = System.Drawing.Color.LightYellow
        Me.buttonExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonExit.Location = New System.Drawing.Point(437, 764)
        Me.buttonExit.Name = "buttonExit"
        Me.buttonExit.Size = New System.Drawing.Size(75, 23)
        Me.buttonExit.TabIndex = 10
        Me.buttonExit.Text = "Exit"
        Me.ToolTip1.SetToolTip(Me.buttonExit, "Exit TireCodes without" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "saving your settings")
        Me.buttonExit.UseVisualStyleBackColor = False
        '
        'labelTitle
        '
        Me.labelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelTitle.Location = New System.Drawing.Point(190, 51)
        Me.labelTitle.Name = "labelTitle"
        Me.labelTitle.Size = New System.Drawing.Size(344, 37)
        Me.labelTitle.TabIndex = 31
        Me.labelTitle.Text = "TireCodes™"
        Me.labelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDelete})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(117, 26)
        '
        'ToolStripMenuItemDelete
        '
        Me.ToolStripMenuItemDelete.Name = "ToolStripMenuItemDelete"
        Me.ToolStripMenuItemDelete.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripMenuItemDelete.Text = "Delete"
        '
        'Timer
        '
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'comboboxType
        '
        Me.comboboxType.BackColor = System.Drawing.Color.Yellow
        Me.comboboxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboboxType.FormattingEnabled = True
        Me.comboboxType.Items.AddRange(New Object() {"P", "LT", "ST", "T"})
        Me.comboboxType.Location = New System.Drawing.Point(29, 188)
        Me.comboboxType.Name = "comboboxType"
        Me.comboboxType.Size = New System.Drawing.Size(61, 24)
        Me.comboboxType.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.comboboxType, "Select tire type")
        '
        'comboboxWidth
        '
        Me.comboboxWidth.BackColor = System.Drawing.Color.Yellow
        Me.comboboxWidth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboboxWidth.FormattingEnabled = True
        Me.comboboxWidth.Location = New System.Drawing.Point(96, 189)
        Me.comboboxWidth.Name = "comboboxWidth"
        Me.comboboxWidth.Size = New System.Drawing.Size(61, 24)
        Me.comboboxWidth.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.comboboxWidth, "Select tire width")
        '
        'buttonCalculate
        '
        Me.buttonCalculate.BackColor = System.Drawing.Color.LightYellow
        Me.buttonCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonCalculate.Location = New System.Drawing.Point(29, 236)
        Me.buttonCalculate.Name = "buttonCalculate"
        Me.buttonCalculate.Size = New System.Drawing.Size(662, 35)
        Me.buttonCalculate.TabIndex = 44
        Me.buttonCalculate.Text = "Click Here to Get Tire Information"
        Me.ToolTip1.SetToolTip(Me.buttonCalculate, "Click to get tire information")
        Me.buttonCalculate.UseVisualStyleBackColor = False
        '
        'comboboxAspect
        '
        Me.comboboxAspect.BackColor = System.Drawing.Color.Yellow
        Me.comboboxAspect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxAspect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboboxAspect.FormattingEnabled = True
        Me.comboboxAspect.Items.AddRange(New Object() {"60", "70"})
        Me.comboboxAspect.Location = New System.Drawing.Point(200, 189)
        Me.comboboxAspect.Name = "comboboxAspect"
        Me.comboboxAspect.Size = New System.Drawing.Size(61, 24)
        Me.comboboxAspect.TabIndex = 46
        Me.ToolTip1.SetToolTip(Me.comboboxAspect, "Select tire aspect")
        '
        'comboboxConstruction
        '
        Me.comboboxConstruction.BackColor = System.Drawing.Color.Yellow
        Me.comboboxConstruction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxConstruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboboxConstruction.FormattingEnabled = True
        Me.comboboxConstruction.Location = New System.Drawing.Point(267, 189)
        Me.comboboxConstruction.Name = "comboboxConstruction"
        Me.comboboxConstruction.Size = New System.Drawing.Size(61, 24)
        Me.comboboxConstruction.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.comboboxConstruction, "Select tire construction type")
        '
        'comboboxLoad
        '
        Me.comboboxLoad.BackColor = System.Drawing.Color.Yellow
        Me.comboboxLoad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboboxLoad.FormattingEnabled = True
        Me.comboboxLoad.Location = New System.Drawing.Point(401, 189)
        Me.comboboxLoad.Name = "comboboxLoad"
        Me.comboboxLoad.Size = New System.Drawing.Size(61, 24)
        Me.comboboxLoad.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.comboboxLoad, "Select tire load index")
        '
        'comboboxSpeed
        '
        Me.comboboxSpeed.BackColor = System.Drawing.Color.Yellow
        Me.comboboxSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboboxSpeed.FormattingEnabled = True
        Me.comboboxSpeed.Location = New System.Drawing.Point(468, 189)
        Me.comboboxSpeed.Name = "comboboxSpeed"
        Me.comboboxSpeed.Size = New System.Drawing.Size(61, 24)
        Me.comboboxSpeed.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.comboboxSpeed, "Select tire speed rating")
        '
        'comboboxConditions
        '
        Me.comboboxConditions.BackColor = System.Drawing.Color.Yellow
        Me.comboboxConditions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxConditions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboboxConditions.FormattingEnabled = True
        Me.comboboxConditions.Location = New System.Drawing.Point(535, 189)
        Me.comboboxConditions.Name = "comboboxConditions"
        Me.comboboxConditions.Size = New System.Drawing.Size(61, 24)
        Me.comboboxConditions.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.comboboxConditions, "Select conditions for tire use")
        '
        'textboxDOT
        '
        Me.textboxDOT.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDOT.Location = New System.Drawing.Point(602, 188)
        Me.textboxDOT.Name = "textboxDOT"
        Me.textboxDOT.Size = New System.Drawing.Size(87, 23)
        Me.textboxDOT.TabIndex = 61
        Me.textboxDOT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.textboxDOT, "Enter the tire DOT code")
        '
        'buttonPrint
        '
        Me.buttonPrint.BackColor = System.Drawing.Color.LightYellow
        Me.buttonPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonPrint.Location = New System.Drawing.Point(334, 764)
        Me.buttonPrint.Name = "buttonPrint"
        Me.buttonPrint.Size = New System.Drawing.Size(75, 23)
        Me.buttonPrint.TabIndex = 63
        Me.buttonPrint.Text = "Print"
        Me.ToolTip1.SetToolTip(Me.buttonPrint, "Print tire information")
        Me.buttonPrint.UseVisualStyleBackColor = False
        '
        'comboboxRimDiameter
        '
        Me.comboboxRimDiameter.BackColor = System.Drawing.Color.Yellow
        Me.comboboxRimDiameter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxRimDiameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboboxRimDiameter.FormattingEnabled = True
        Me.comboboxRimDiameter.Location = New System.Drawing.Point(334, 189)
        Me.comboboxRimDiameter.Name = "comboboxRimDiameter"
        Me.comboboxRimDiameter.Size = New System.Drawing.Size(61, 24)
        Me.comboboxRimDiameter.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.comboboxRimDiameter, "Select rim diameter")
        '
        'textboxMarkings
        '
        Me.textboxMarkings.BackColor = System.Drawing.Color.Yellow
        Me.textboxMarkings.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxMarkings.Location = New System.Drawing.Point(6, 65)
        Me.textboxMarkings.Name = "textboxMarkings"
        Me.textboxMarkings.Size = New System.Drawing.Size(648, 31)
        Me.textboxMarkings.TabIndex = 37
        Me.textboxMarkings.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(47, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(617, 25)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Construct your tire sidewall markings from these controls:"
        '
        'labelTpe
        '
        Me.labelTpe.AutoSize = True
        Me.labelTpe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelTpe.Location = New System.Drawing.Point(26, 173)
        Me.labelTpe.Name = "labelTpe"
        Me.labelTpe.Size = New System.Drawing.Size(39, 13)
        Me.labelTpe.TabIndex = 41
        Me.labelTpe.Text = "Type:"
        '
        'labelWidth
        '
        Me.labelWidth.AutoSize = True
        Me.labelWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelWidth.Location = New System.Drawing.Point(93, 173)
        Me.labelWidth.Name = "labelWidth"
        Me.labelWidth.Size = New System.Drawing.Size(44, 13)
        Me.labelWidth.TabIndex = 43
        Me.labelWidth.Text = "Width:"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.Color.Black
        Me.MenuStrip2.Enabled = False
        Me.MenuStrip2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TireCodesToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(724, 24)
        Me.MenuStrip2.TabIndex = 45
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'TireCodesToolStripMenuItem
        '
        Me.TireCodesToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TireCodesToolStripMenuItem.Name = "TireCodesToolStripMenuItem"
        Me.TireCodesToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.TireCodesToolStripMenuItem.Text = "TireCodes"
        '
        'labelAspect
        '
        Me.labelAspect.AutoSize = True
        Me.labelAspect.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelAspect.Location = New System.Drawing.Point(198, 173)
        Me.labelAspect.Name = "labelAspect"
        Me.labelAspect.Size = New System.Drawing.Size(50, 13)
        Me.labelAspect.TabIndex = 50
        Me.labelAspect.Text = "Aspect:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(267, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Constr:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(331, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Rim:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(398, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Load:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(465, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 55
        Me.Label3.Text = "Speed:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(532, 173)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "Cond:"
        '
        'textboxSlash
        '
        Me.textboxSlash.BackColor = System.Drawing.Color.LightGray
        Me.textboxSlash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxSlash.Font = New System.Drawing.Font("MS Reference Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxSlash.Location = New System.Drawing.Point(172, 188)
        Me.textboxSlash.Name = "textboxSlash"
        Me.textboxSlash.ReadOnly = True
        Me.textboxSlash.Size = New System.Drawing.Size(22, 24)
        Me.textboxSlash.TabIndex = 58
        Me.textboxSlash.Text = "/"
        '
        'labelDOT
        '
        Me.labelDOT.AutoSize = True
        Me.labelDOT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDOT.Location = New System.Drawing.Point(599, 173)
        Me.labelDOT.Name = "labelDOT"
        Me.labelDOT.Size = New System.Drawing.Size(37, 13)
        Me.labelDOT.TabIndex = 60
        Me.labelDOT.Text = "DOT:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.labelProgNameVersion)
        Me.GroupBox1.Controls.Add(Me.labelALRORIO)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.labelDispDOT)
        Me.GroupBox1.Controls.Add(Me.textboxDispDOT)
        Me.GroupBox1.Controls.Add(Me.labelDispConditions)
        Me.GroupBox1.Controls.Add(Me.textboxDispConditions)
        Me.GroupBox1.Controls.Add(Me.textboxDispConstruction)
        Me.GroupBox1.Controls.Add(Me.labelDispTireHeight)
        Me.GroupBox1.Controls.Add(Me.textboxDispSpeed)
        Me.GroupBox1.Controls.Add(Me.textboxDispLoad)
        Me.GroupBox1.Controls.Add(Me.textboxDispTireHeight)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.labelDispLoad)
        Me.GroupBox1.Controls.Add(Me.labelDispRimDiameter)
        Me.GroupBox1.Controls.Add(Me.labelDispRimToRoad)
        Me.GroupBox1.Controls.Add(Me.labelDispConstruction)
        Me.GroupBox1.Controls.Add(Me.textboxDispRimToRoadHeight)
        Me.GroupBox1.Controls.Add(Me.textboxDispRimDiameter)
        Me.GroupBox1.Controls.Add(Me.textboxDispAspect)
        Me.GroupBox1.Controls.Add(Me.labelDispAspect)
        Me.GroupBox1.Controls.Add(Me.labelDispWidth)
        Me.GroupBox1.Controls.Add(Me.textboxDispWidth)
        Me.GroupBox1.Controls.Add(Me.textboxDispType)
        Me.GroupBox1.Controls.Add(Me.labelDispType)
        Me.GroupBox1.Controls.Add(Me.textboxMarkings)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 291)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(660, 450)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tire Information"
        '
        'labelProgNameVersion
        '
        Me.labelProgNameVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelProgNameVersion.Location = New System.Drawing.Point(6, 426)
        Me.labelProgNameVersion.Name = "labelProgNameVersion"
        Me.labelProgNameVersion.Size = New System.Drawing.Size(211, 16)
        Me.labelProgNameVersion.TabIndex = 98
        Me.labelProgNameVersion.Text = "Program name and version"
        Me.labelProgNameVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelALRORIO
        '
        Me.labelALRORIO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.labelALRORIO.Location = New System.Drawing.Point(236, 426)
        Me.labelALRORIO.Name = "labelALRORIO"
        Me.labelALRORIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labelALRORIO.Size = New System.Drawing.Size(415, 16)
        Me.labelALRORIO.TabIndex = 97
        Me.labelALRORIO.Text = "program copyright ALRORIO 2015"
        Me.labelALRORIO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(38, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(585, 24)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Information about the tire with the following sidewall markings:"
        '
        'labelDispDOT
        '
        Me.labelDispDOT.AutoSize = True
        Me.labelDispDOT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispDOT.Location = New System.Drawing.Point(87, 395)
        Me.labelDispDOT.Name = "labelDispDOT"
        Me.labelDispDOT.Size = New System.Drawing.Size(142, 16)
        Me.labelDispDOT.TabIndex = 95
        Me.labelDispDOT.Text = "Date manufactured:"
        '
        'textboxDispDOT
        '
        Me.textboxDispDOT.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispDOT.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispDOT.Location = New System.Drawing.Point(235, 393)
        Me.textboxDispDOT.Name = "textboxDispDOT"
        Me.textboxDispDOT.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispDOT.TabIndex = 94
        '
        'labelDispConditions
        '
        Me.labelDispConditions.AutoSize = True
        Me.labelDispConditions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispConditions.Location = New System.Drawing.Point(114, 366)
        Me.labelDispConditions.Name = "labelDispConditions"
        Me.labelDispConditions.Size = New System.Drawing.Size(115, 16)
        Me.labelDispConditions.TabIndex = 90
        Me.labelDispConditions.Text = "Use conditions:"
        '
        'textboxDispConditions
        '
        Me.textboxDispConditions.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispConditions.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispConditions.Location = New System.Drawing.Point(235, 364)
        Me.textboxDispConditions.Name = "textboxDispConditions"
        Me.textboxDispConditions.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispConditions.TabIndex = 93
        '
        'textboxDispConstruction
        '
        Me.textboxDispConstruction.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispConstruction.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispConstruction.Location = New System.Drawing.Point(235, 190)
        Me.textboxDispConstruction.Name = "textboxDispConstruction"
        Me.textboxDispConstruction.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispConstruction.TabIndex = 92
        '
        'labelDispTireHeight
        '
        Me.labelDispTireHeight.AutoSize = True
        Me.labelDispTireHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispTireHeight.Location = New System.Drawing.Point(143, 283)
        Me.labelDispTireHeight.Name = "labelDispTireHeight"
        Me.labelDispTireHeight.Size = New System.Drawing.Size(86, 16)
        Me.labelDispTireHeight.TabIndex = 91
        Me.labelDispTireHeight.Text = "Tire height:"
        '
        'textboxDispSpeed
        '
        Me.textboxDispSpeed.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispSpeed.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispSpeed.Location = New System.Drawing.Point(235, 335)
        Me.textboxDispSpeed.Name = "textboxDispSpeed"
        Me.textboxDispSpeed.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispSpeed.TabIndex = 90
        '
        'textboxDispLoad
        '
        Me.textboxDispLoad.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispLoad.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispLoad.Location = New System.Drawing.Point(235, 306)
        Me.textboxDispLoad.Name = "textboxDispLoad"
        Me.textboxDispLoad.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispLoad.TabIndex = 90
        '
        'textboxDispTireHeight
        '
        Me.textboxDispTireHeight.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispTireHeight.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispTireHeight.Location = New System.Drawing.Point(235, 277)
        Me.textboxDispTireHeight.Name = "textboxDispTireHeight"
        Me.textboxDispTireHeight.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispTireHeight.TabIndex = 88
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(98, 337)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 16)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "Speed rating:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labelDispLoad
        '
        Me.labelDispLoad.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.labelDispLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispLoad.Location = New System.Drawing.Point(79, 309)
        Me.labelDispLoad.Name = "labelDispLoad"
        Me.labelDispLoad.Size = New System.Drawing.Size(150, 16)
        Me.labelDispLoad.TabIndex = 89
        Me.labelDispLoad.Text = "Load Range:"
        Me.labelDispLoad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labelDispRimDiameter
        '
        Me.labelDispRimDiameter.AutoSize = True
        Me.labelDispRimDiameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispRimDiameter.Location = New System.Drawing.Point(125, 222)
        Me.labelDispRimDiameter.Name = "labelDispRimDiameter"
        Me.labelDispRimDiameter.Size = New System.Drawing.Size(104, 16)
        Me.labelDispRimDiameter.TabIndex = 87
        Me.labelDispRimDiameter.Text = "Rim diameter:"
        '
        'labelDispRimToRoad
        '
        Me.labelDispRimToRoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispRimToRoad.Location = New System.Drawing.Point(44, 255)
        Me.labelDispRimToRoad.Name = "labelDispRimToRoad"
        Me.labelDispRimToRoad.Size = New System.Drawing.Size(185, 16)
        Me.labelDispRimToRoad.TabIndex = 85
        Me.labelDispRimToRoad.Text = "Rim to road height:"
        Me.labelDispRimToRoad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labelDispConstruction
        '
        Me.labelDispConstruction.AutoSize = True
        Me.labelDispConstruction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispConstruction.Location = New System.Drawing.Point(102, 192)
        Me.labelDispConstruction.Name = "labelDispConstruction"
        Me.labelDispConstruction.Size = New System.Drawing.Size(127, 16)
        Me.labelDispConstruction.TabIndex = 84
        Me.labelDispConstruction.Text = "Tire construction:"
        '
        'textboxDispRimToRoadHeight
        '
        Me.textboxDispRimToRoadHeight.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispRimToRoadHeight.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispRimToRoadHeight.Location = New System.Drawing.Point(235, 248)
        Me.textboxDispRimToRoadHeight.Name = "textboxDispRimToRoadHeight"
        Me.textboxDispRimToRoadHeight.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispRimToRoadHeight.TabIndex = 86
        '
        'textboxDispRimDiameter
        '
        Me.textboxDispRimDiameter.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispRimDiameter.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispRimDiameter.Location = New System.Drawing.Point(235, 219)
        Me.textboxDispRimDiameter.Name = "textboxDispRimDiameter"
        Me.textboxDispRimDiameter.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispRimDiameter.TabIndex = 83
        '
        'textboxDispAspect
        '
        Me.textboxDispAspect.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispAspect.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispAspect.Location = New System.Drawing.Point(235, 162)
        Me.textboxDispAspect.Name = "textboxDispAspect"
        Me.textboxDispAspect.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispAspect.TabIndex = 81
        '
        'labelDispAspect
        '
        Me.labelDispAspect.AutoSize = True
        Me.labelDispAspect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispAspect.Location = New System.Drawing.Point(134, 164)
        Me.labelDispAspect.Name = "labelDispAspect"
        Me.labelDispAspect.Size = New System.Drawing.Size(95, 16)
        Me.labelDispAspect.TabIndex = 82
        Me.labelDispAspect.Text = "Aspect ratio:"
        '
        'labelDispWidth
        '
        Me.labelDispWidth.AutoSize = True
        Me.labelDispWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispWidth.Location = New System.Drawing.Point(41, 135)
        Me.labelDispWidth.Name = "labelDispWidth"
        Me.labelDispWidth.Size = New System.Drawing.Size(188, 16)
        Me.labelDispWidth.TabIndex = 80
        Me.labelDispWidth.Text = "Sidewall to sidewall width:"
        '
        'textboxDispWidth
        '
        Me.textboxDispWidth.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispWidth.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispWidth.Location = New System.Drawing.Point(235, 133)
        Me.textboxDispWidth.Name = "textboxDispWidth"
        Me.textboxDispWidth.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispWidth.TabIndex = 79
        '
        'textboxDispType
        '
        Me.textboxDispType.BackColor = System.Drawing.Color.Yellow
        Me.textboxDispType.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxDispType.Location = New System.Drawing.Point(235, 104)
        Me.textboxDispType.Name = "textboxDispType"
        Me.textboxDispType.Size = New System.Drawing.Size(419, 23)
        Me.textboxDispType.TabIndex = 77
        '
        'labelDispType
        '
        Me.labelDispType.AutoSize = True
        Me.labelDispType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDispType.Location = New System.Drawing.Point(124, 106)
        Me.labelDispType.Name = "labelDispType"
        Me.labelDispType.Size = New System.Drawing.Size(105, 16)
        Me.labelDispType.TabIndex = 78
        Me.labelDispType.Text = "Vehicle class:"
        '
        'PrintDocument1
        '
        '
        'labelRegisteredTo
        '
        Me.labelRegisteredTo.AutoSize = True
        Me.labelRegisteredTo.Enabled = False
        Me.labelRegisteredTo.Location = New System.Drawing.Point(29, 774)
        Me.labelRegisteredTo.Name = "labelRegisteredTo"
        Me.labelRegisteredTo.Size = New System.Drawing.Size(67, 13)
        Me.labelRegisteredTo.TabIndex = 65
        Me.labelRegisteredTo.Text = "Unregistered"
        Me.labelRegisteredTo.Visible = False
        '
        'TireCodes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(724, 812)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ControlBox = False
        Me.Controls.Add(Me.labelRegisteredTo)
        Me.Controls.Add(Me.comboboxRimDiameter)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.comboboxConstruction)
        Me.Controls.Add(Me.textboxDOT)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.buttonPrint)
        Me.Controls.Add(Me.labelDOT)
        Me.Controls.Add(Me.textboxSlash)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.comboboxConditions)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.comboboxSpeed)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.comboboxLoad)
        Me.Controls.Add(Me.buttonCalculate)
        Me.Controls.Add(Me.labelAspect)
        Me.Controls.Add(Me.labelTitle)
        Me.Controls.Add(Me.comboboxAspect)
        Me.Controls.Add(Me.labelWidth)
        Me.Controls.Add(Me.labelTpe)
        Me.Controls.Add(Me.comboboxWidth)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.comboboxType)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.labelTitleDesc)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.buttonSaveExit)
        Me.Controls.Add(Me.buttonExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TireCodes"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuitemUpdates As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents buttonSaveExit As System.Windows.Forms.Button
    Friend WithEvents labelTitleDesc As System.Windows.Forms.Label
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents buttonExit As System.Windows.Forms.Button
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents labelTitle As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveAndExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableHelpBalloonsOptionMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewChangeLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents textboxMarkings As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents comboboxType As System.Windows.Forms.ComboBox
    Friend WithEvents labelTpe As System.Windows.Forms.Label
    Friend WithEvents labelWidth As System.Windows.Forms.Label
    Friend WithEvents comboboxWidth As System.Windows.Forms.ComboBox
    Friend WithEvents buttonCalculate As System.Windows.Forms.Button
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents TireCodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents comboboxAspect As System.Windows.Forms.ComboBox
    Friend WithEvents comboboxConstruction As System.Windows.Forms.ComboBox
    Friend WithEvents comboboxLoad As System.Windows.Forms.ComboBox
    Friend WithEvents labelAspect As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents comboboxSpeed As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents comboboxConditions As System.Windows.Forms.ComboBox
    Friend WithEvents textboxSlash As System.Windows.Forms.TextBox
    Friend WithEvents labelDOT As System.Windows.Forms.Label
    Friend WithEvents textboxDOT As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents textboxDispConstruction As System.Windows.Forms.TextBox
    Friend WithEvents labelDispTireHeight As System.Windows.Forms.Label
    Friend WithEvents textboxDispLoad As System.Windows.Forms.TextBox
    Friend WithEvents textboxDispTireHeight As System.Windows.Forms.TextBox
    Friend WithEvents labelDispLoad As System.Windows.Forms.Label
    Friend WithEvents labelDispRimDiameter As System.Windows.Forms.Label
    Friend WithEvents labelDispRimToRoad As System.Windows.Forms.Label
    Friend WithEvents labelDispConstruction As System.Windows.Forms.Label
    Friend WithEvents textboxDispRimToRoadHeight As System.Windows.Forms.TextBox
    Friend WithEvents textboxDispRimDiameter As System.Windows.Forms.TextBox
    Friend WithEvents textboxDispAspect As System.Windows.Forms.TextBox
    Friend WithEvents labelDispAspect As System.Windows.Forms.Label
    Friend WithEvents labelDispWidth As System.Windows.Forms.Label
    Friend WithEvents textboxDispWidth As System.Windows.Forms.TextBox
    Friend WithEvents textboxDispType As System.Windows.Forms.TextBox
    Friend WithEvents labelDispType As System.Windows.Forms.Label
    Friend WithEvents labelDispDOT As System.Windows.Forms.Label
    Friend WithEvents textboxDispDOT As System.Windows.Forms.TextBox
    Friend WithEvents labelDispConditions As System.Windows.Forms.Label
    Friend WithEvents textboxDispConditions As System.Windows.Forms.TextBox
    Friend WithEvents textboxDispSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents buttonPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents labelALRORIO As System.Windows.Forms.Label
    Friend WithEvents comboboxRimDiameter As System.Windows.Forms.ComboBox
    Friend WithEvents labelProgNameVersion As System.Windows.Forms.Label
    Friend WithEvents labelRegisteredTo As System.Windows.Forms.Label

End Class
