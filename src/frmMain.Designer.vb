<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblModelInput = New System.Windows.Forms.Label()
        Me.lblCalculatedParams = New System.Windows.Forms.Label()
        Me.lblBuildingHeight = New System.Windows.Forms.Label()
        Me.lblVolumeFlowRate = New System.Windows.Forms.Label()
        Me.lblExitVelocity = New System.Windows.Forms.Label()
        Me.lblExitDiameter = New System.Windows.Forms.Label()
        Me.lblStackHeight = New System.Windows.Forms.Label()
        Me.lblSurfaceClassification = New System.Windows.Forms.Label()
        Me.lblStackHeightWindSpeed = New System.Windows.Forms.Label()
        Me.lblReceptorHeight = New System.Windows.Forms.Label()
        Me.lblDownwindDistance = New System.Windows.Forms.Label()
        Me.txtBuildingHeight = New System.Windows.Forms.TextBox()
        Me.txtVolumeFlowRate = New System.Windows.Forms.TextBox()
        Me.txtExitDiameter = New System.Windows.Forms.TextBox()
        Me.txtExitVelocity = New System.Windows.Forms.TextBox()
        Me.txtStackHeight = New System.Windows.Forms.TextBox()
        Me.txtStackHeightWindSpeed = New System.Windows.Forms.TextBox()
        Me.txtReceptorHeight = New System.Windows.Forms.TextBox()
        Me.txtDownwindDistance = New System.Windows.Forms.TextBox()
        Me.comboSurfaceClassification = New System.Windows.Forms.ComboBox()
        Me.lblBuildingHeightSI = New System.Windows.Forms.Label()
        Me.lblBuildingHeightSIUnits = New System.Windows.Forms.Label()
        Me.lblVolumeFlowRateSIUnits = New System.Windows.Forms.Label()
        Me.lblVolumeFlowRateSI = New System.Windows.Forms.Label()
        Me.lblExitVelocitySIUnits = New System.Windows.Forms.Label()
        Me.lblExitVelocitySI = New System.Windows.Forms.Label()
        Me.lblExitDiameterSIUnits = New System.Windows.Forms.Label()
        Me.lblExitDiameterSI = New System.Windows.Forms.Label()
        Me.lblStackHeightSIUnits = New System.Windows.Forms.Label()
        Me.lblStackHeightSI = New System.Windows.Forms.Label()
        Me.lblStackHeightWindSpeedSIUnits = New System.Windows.Forms.Label()
        Me.lblStackHeightWindSpeedSI = New System.Windows.Forms.Label()
        Me.lblReceptorHeightSIUnits = New System.Windows.Forms.Label()
        Me.lblReceptorHeightSI = New System.Windows.Forms.Label()
        Me.lblDownwindDistanceSIUnits = New System.Windows.Forms.Label()
        Me.lblDownwindDistanceSI = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.lblFm = New System.Windows.Forms.Label()
        Me.lblZo = New System.Windows.Forms.Label()
        Me.lblZoLower = New System.Windows.Forms.Label()
        Me.lblZoUpper = New System.Windows.Forms.Label()
        Me.lblNLower = New System.Windows.Forms.Label()
        Me.lblNUpper = New System.Windows.Forms.Label()
        Me.lblUhuLower = New System.Windows.Forms.Label()
        Me.lblUhuUpper = New System.Windows.Forms.Label()
        Me.lblHfLower = New System.Windows.Forms.Label()
        Me.lblHd = New System.Windows.Forms.Label()
        Me.lblHfUpper = New System.Windows.Forms.Label()
        Me.lblBj = New System.Windows.Forms.Label()
        Me.lblBjResult = New System.Windows.Forms.Label()
        Me.lblHxResult = New System.Windows.Forms.Label()
        Me.lblHdResult = New System.Windows.Forms.Label()
        Me.lblHfUpperResult = New System.Windows.Forms.Label()
        Me.lblHfLowerResult = New System.Windows.Forms.Label()
        Me.lblUhuUpperResult = New System.Windows.Forms.Label()
        Me.lblUhuLowerResult = New System.Windows.Forms.Label()
        Me.lblNUpperResult = New System.Windows.Forms.Label()
        Me.lblNLowerResult = New System.Windows.Forms.Label()
        Me.lblZoUpperResult = New System.Windows.Forms.Label()
        Me.lblZoLowerResult = New System.Windows.Forms.Label()
        Me.lblZoResult = New System.Windows.Forms.Label()
        Me.lblFmResult = New System.Windows.Forms.Label()
        Me.lblBjUnit = New System.Windows.Forms.Label()
        Me.lblHxUnit = New System.Windows.Forms.Label()
        Me.lblHdUnit = New System.Windows.Forms.Label()
        Me.lblHfUpperUnit = New System.Windows.Forms.Label()
        Me.lblHfLowerUnit = New System.Windows.Forms.Label()
        Me.lblUhuUpperUnit = New System.Windows.Forms.Label()
        Me.lblUhuLowerUnit = New System.Windows.Forms.Label()
        Me.lblNUpperUnit = New System.Windows.Forms.Label()
        Me.lblNLowerUnit = New System.Windows.Forms.Label()
        Me.lblZoUpperUnit = New System.Windows.Forms.Label()
        Me.lblZoLowerUnit = New System.Windows.Forms.Label()
        Me.lblZoUnit = New System.Windows.Forms.Label()
        Me.lblFmUnit = New System.Windows.Forms.Label()
        Me.lblHx = New System.Windows.Forms.Label()
        Me.lblHrUpperUnit = New System.Windows.Forms.Label()
        Me.lblSyUpperUNit = New System.Windows.Forms.Label()
        Me.lblSyLowerUnit = New System.Windows.Forms.Label()
        Me.lblSoUnit = New System.Windows.Forms.Label()
        Me.lblIzUpperUnit = New System.Windows.Forms.Label()
        Me.lblIzLowerUnit = New System.Windows.Forms.Label()
        Me.lblIyUpperUNit = New System.Windows.Forms.Label()
        Me.lblIyLowerUnit = New System.Windows.Forms.Label()
        Me.lblIxUpperUNit = New System.Windows.Forms.Label()
        Me.lblIxLowerUnit = New System.Windows.Forms.Label()
        Me.lblZUpperUnit = New System.Windows.Forms.Label()
        Me.lblZLowerUnit = New System.Windows.Forms.Label()
        Me.lblHrLowerUnit = New System.Windows.Forms.Label()
        Me.lblHrUpperResult = New System.Windows.Forms.Label()
        Me.lblSyUpperResult = New System.Windows.Forms.Label()
        Me.lblSyLowerResult = New System.Windows.Forms.Label()
        Me.lblSoResult = New System.Windows.Forms.Label()
        Me.lblIzUpperResult = New System.Windows.Forms.Label()
        Me.lblIzLowerResult = New System.Windows.Forms.Label()
        Me.lblIyUpperResult = New System.Windows.Forms.Label()
        Me.lblIyLowerResult = New System.Windows.Forms.Label()
        Me.lblIxUpperResult = New System.Windows.Forms.Label()
        Me.lblIxLowerResult = New System.Windows.Forms.Label()
        Me.lblZetaUpperResult = New System.Windows.Forms.Label()
        Me.lblZetaLowerResult = New System.Windows.Forms.Label()
        Me.lblHrLowerResult = New System.Windows.Forms.Label()
        Me.lblHrUpper = New System.Windows.Forms.Label()
        Me.lblSyUpper = New System.Windows.Forms.Label()
        Me.lblSyLower = New System.Windows.Forms.Label()
        Me.lblSo = New System.Windows.Forms.Label()
        Me.lblIzUpper = New System.Windows.Forms.Label()
        Me.lblIzLower = New System.Windows.Forms.Label()
        Me.LblIyUpper = New System.Windows.Forms.Label()
        Me.lblIyLower = New System.Windows.Forms.Label()
        Me.lblIxUpper = New System.Windows.Forms.Label()
        Me.lblIxLower = New System.Windows.Forms.Label()
        Me.lblZetaUpper = New System.Windows.Forms.Label()
        Me.lblZetaLower = New System.Windows.Forms.Label()
        Me.lblHrLower = New System.Windows.Forms.Label()
        Me.lblSzUpperUNit = New System.Windows.Forms.Label()
        Me.lblSzLowerUnit = New System.Windows.Forms.Label()
        Me.lblSzUpperResult = New System.Windows.Forms.Label()
        Me.lblSzLowerResult = New System.Windows.Forms.Label()
        Me.lblSzUpper = New System.Windows.Forms.Label()
        Me.lblSzLower = New System.Windows.Forms.Label()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.lblCm = New System.Windows.Forms.Label()
        Me.lblCmResult = New System.Windows.Forms.Label()
        Me.lblCmUnit = New System.Windows.Forms.Label()
        Me.lblDilution = New System.Windows.Forms.Label()
        Me.lblDilutionRatioResult = New System.Windows.Forms.Label()
        Me.pbEvrebex = New System.Windows.Forms.PictureBox()
        Me.btnResetCalc = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pbEvrebex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(10, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(985, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 19)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersionToolStripMenuItem1, Me.ContactToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 19)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'VersionToolStripMenuItem1
        '
        Me.VersionToolStripMenuItem1.Name = "VersionToolStripMenuItem1"
        Me.VersionToolStripMenuItem1.Size = New System.Drawing.Size(125, 22)
        Me.VersionToolStripMenuItem1.Text = "Version..."
        '
        'ContactToolStripMenuItem
        '
        Me.ContactToolStripMenuItem.Name = "ContactToolStripMenuItem"
        Me.ContactToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.ContactToolStripMenuItem.Text = "Contact..."
        '
        'lblModelInput
        '
        Me.lblModelInput.AutoSize = True
        Me.lblModelInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblModelInput.Location = New System.Drawing.Point(16, 40)
        Me.lblModelInput.Name = "lblModelInput"
        Me.lblModelInput.Size = New System.Drawing.Size(231, 24)
        Me.lblModelInput.TabIndex = 1
        Me.lblModelInput.Text = "Model Input Parameters"
        Me.lblModelInput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCalculatedParams
        '
        Me.lblCalculatedParams.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCalculatedParams.AutoSize = True
        Me.lblCalculatedParams.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblCalculatedParams.Location = New System.Drawing.Point(520, 40)
        Me.lblCalculatedParams.Name = "lblCalculatedParams"
        Me.lblCalculatedParams.Size = New System.Drawing.Size(219, 24)
        Me.lblCalculatedParams.TabIndex = 2
        Me.lblCalculatedParams.Text = "Calculated Parameters"
        Me.lblCalculatedParams.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBuildingHeight
        '
        Me.lblBuildingHeight.AutoSize = True
        Me.lblBuildingHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuildingHeight.Location = New System.Drawing.Point(16, 80)
        Me.lblBuildingHeight.Name = "lblBuildingHeight"
        Me.lblBuildingHeight.Size = New System.Drawing.Size(129, 17)
        Me.lblBuildingHeight.TabIndex = 3
        Me.lblBuildingHeight.Text = "Building Height (ft):"
        '
        'lblVolumeFlowRate
        '
        Me.lblVolumeFlowRate.AutoSize = True
        Me.lblVolumeFlowRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVolumeFlowRate.Location = New System.Drawing.Point(16, 120)
        Me.lblVolumeFlowRate.Name = "lblVolumeFlowRate"
        Me.lblVolumeFlowRate.Size = New System.Drawing.Size(161, 17)
        Me.lblVolumeFlowRate.TabIndex = 4
        Me.lblVolumeFlowRate.Text = "Volume Flow Rate (cfm):"
        '
        'lblExitVelocity
        '
        Me.lblExitVelocity.AutoSize = True
        Me.lblExitVelocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExitVelocity.Location = New System.Drawing.Point(16, 160)
        Me.lblExitVelocity.Name = "lblExitVelocity"
        Me.lblExitVelocity.Size = New System.Drawing.Size(124, 17)
        Me.lblExitVelocity.TabIndex = 5
        Me.lblExitVelocity.Text = "Exit Velocity (fpm):"
        '
        'lblExitDiameter
        '
        Me.lblExitDiameter.AutoSize = True
        Me.lblExitDiameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExitDiameter.Location = New System.Drawing.Point(16, 200)
        Me.lblExitDiameter.Name = "lblExitDiameter"
        Me.lblExitDiameter.Size = New System.Drawing.Size(120, 17)
        Me.lblExitDiameter.TabIndex = 6
        Me.lblExitDiameter.Text = "Exit Diameter (in):"
        '
        'lblStackHeight
        '
        Me.lblStackHeight.AutoSize = True
        Me.lblStackHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStackHeight.Location = New System.Drawing.Point(16, 231)
        Me.lblStackHeight.Name = "lblStackHeight"
        Me.lblStackHeight.Size = New System.Drawing.Size(195, 34)
        Me.lblStackHeight.TabIndex = 7
        Me.lblStackHeight.Text = "Stack Height (ft):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Above Highest point of Roof)"
        '
        'lblSurfaceClassification
        '
        Me.lblSurfaceClassification.AutoSize = True
        Me.lblSurfaceClassification.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSurfaceClassification.Location = New System.Drawing.Point(16, 281)
        Me.lblSurfaceClassification.Name = "lblSurfaceClassification"
        Me.lblSurfaceClassification.Size = New System.Drawing.Size(147, 17)
        Me.lblSurfaceClassification.TabIndex = 8
        Me.lblSurfaceClassification.Text = "Surface Classification:"
        '
        'lblStackHeightWindSpeed
        '
        Me.lblStackHeightWindSpeed.AutoSize = True
        Me.lblStackHeightWindSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStackHeightWindSpeed.Location = New System.Drawing.Point(16, 320)
        Me.lblStackHeightWindSpeed.Name = "lblStackHeightWindSpeed"
        Me.lblStackHeightWindSpeed.Size = New System.Drawing.Size(214, 17)
        Me.lblStackHeightWindSpeed.TabIndex = 9
        Me.lblStackHeightWindSpeed.Text = "Stack Height Wind Speed (mph):"
        '
        'lblReceptorHeight
        '
        Me.lblReceptorHeight.AutoSize = True
        Me.lblReceptorHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceptorHeight.Location = New System.Drawing.Point(16, 352)
        Me.lblReceptorHeight.Name = "lblReceptorHeight"
        Me.lblReceptorHeight.Size = New System.Drawing.Size(146, 34)
        Me.lblReceptorHeight.TabIndex = 10
        Me.lblReceptorHeight.Text = "Receptor Height (ft):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Above Building Roof)"
        '
        'lblDownwindDistance
        '
        Me.lblDownwindDistance.AutoSize = True
        Me.lblDownwindDistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownwindDistance.Location = New System.Drawing.Point(16, 400)
        Me.lblDownwindDistance.Name = "lblDownwindDistance"
        Me.lblDownwindDistance.Size = New System.Drawing.Size(156, 17)
        Me.lblDownwindDistance.TabIndex = 11
        Me.lblDownwindDistance.Text = "Downwind Distance (ft):"
        '
        'txtBuildingHeight
        '
        Me.txtBuildingHeight.Location = New System.Drawing.Point(232, 75)
        Me.txtBuildingHeight.Name = "txtBuildingHeight"
        Me.txtBuildingHeight.Size = New System.Drawing.Size(72, 26)
        Me.txtBuildingHeight.TabIndex = 12
        Me.txtBuildingHeight.Text = "8888.88"
        Me.txtBuildingHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVolumeFlowRate
        '
        Me.txtVolumeFlowRate.Location = New System.Drawing.Point(232, 115)
        Me.txtVolumeFlowRate.Name = "txtVolumeFlowRate"
        Me.txtVolumeFlowRate.Size = New System.Drawing.Size(72, 26)
        Me.txtVolumeFlowRate.TabIndex = 13
        Me.txtVolumeFlowRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExitDiameter
        '
        Me.txtExitDiameter.Location = New System.Drawing.Point(232, 195)
        Me.txtExitDiameter.Name = "txtExitDiameter"
        Me.txtExitDiameter.Size = New System.Drawing.Size(72, 26)
        Me.txtExitDiameter.TabIndex = 15
        Me.txtExitDiameter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExitVelocity
        '
        Me.txtExitVelocity.Location = New System.Drawing.Point(232, 155)
        Me.txtExitVelocity.Name = "txtExitVelocity"
        Me.txtExitVelocity.Size = New System.Drawing.Size(72, 26)
        Me.txtExitVelocity.TabIndex = 14
        Me.txtExitVelocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStackHeight
        '
        Me.txtStackHeight.Location = New System.Drawing.Point(232, 235)
        Me.txtStackHeight.Name = "txtStackHeight"
        Me.txtStackHeight.Size = New System.Drawing.Size(72, 26)
        Me.txtStackHeight.TabIndex = 16
        Me.txtStackHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStackHeightWindSpeed
        '
        Me.txtStackHeightWindSpeed.Location = New System.Drawing.Point(232, 312)
        Me.txtStackHeightWindSpeed.Name = "txtStackHeightWindSpeed"
        Me.txtStackHeightWindSpeed.Size = New System.Drawing.Size(72, 26)
        Me.txtStackHeightWindSpeed.TabIndex = 17
        Me.txtStackHeightWindSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtReceptorHeight
        '
        Me.txtReceptorHeight.Location = New System.Drawing.Point(232, 353)
        Me.txtReceptorHeight.Name = "txtReceptorHeight"
        Me.txtReceptorHeight.Size = New System.Drawing.Size(72, 26)
        Me.txtReceptorHeight.TabIndex = 18
        Me.txtReceptorHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDownwindDistance
        '
        Me.txtDownwindDistance.Location = New System.Drawing.Point(232, 392)
        Me.txtDownwindDistance.Name = "txtDownwindDistance"
        Me.txtDownwindDistance.Size = New System.Drawing.Size(72, 26)
        Me.txtDownwindDistance.TabIndex = 19
        Me.txtDownwindDistance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'comboSurfaceClassification
        '
        Me.comboSurfaceClassification.AllowDrop = True
        Me.comboSurfaceClassification.FormattingEnabled = True
        Me.comboSurfaceClassification.Location = New System.Drawing.Point(232, 275)
        Me.comboSurfaceClassification.Name = "comboSurfaceClassification"
        Me.comboSurfaceClassification.Size = New System.Drawing.Size(200, 28)
        Me.comboSurfaceClassification.TabIndex = 20
        '
        'lblBuildingHeightSI
        '
        Me.lblBuildingHeightSI.Location = New System.Drawing.Point(320, 78)
        Me.lblBuildingHeightSI.Name = "lblBuildingHeightSI"
        Me.lblBuildingHeightSI.Size = New System.Drawing.Size(67, 20)
        Me.lblBuildingHeightSI.TabIndex = 21
        Me.lblBuildingHeightSI.Text = "0000.00"
        Me.lblBuildingHeightSI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBuildingHeightSIUnits
        '
        Me.lblBuildingHeightSIUnits.AutoSize = True
        Me.lblBuildingHeightSIUnits.Location = New System.Drawing.Point(392, 78)
        Me.lblBuildingHeightSIUnits.Name = "lblBuildingHeightSIUnits"
        Me.lblBuildingHeightSIUnits.Size = New System.Drawing.Size(22, 20)
        Me.lblBuildingHeightSIUnits.TabIndex = 22
        Me.lblBuildingHeightSIUnits.Text = "m"
        '
        'lblVolumeFlowRateSIUnits
        '
        Me.lblVolumeFlowRateSIUnits.AutoSize = True
        Me.lblVolumeFlowRateSIUnits.Location = New System.Drawing.Point(392, 118)
        Me.lblVolumeFlowRateSIUnits.Name = "lblVolumeFlowRateSIUnits"
        Me.lblVolumeFlowRateSIUnits.Size = New System.Drawing.Size(39, 20)
        Me.lblVolumeFlowRateSIUnits.TabIndex = 24
        Me.lblVolumeFlowRateSIUnits.Text = "m³/s"
        '
        'lblVolumeFlowRateSI
        '
        Me.lblVolumeFlowRateSI.Location = New System.Drawing.Point(320, 118)
        Me.lblVolumeFlowRateSI.Name = "lblVolumeFlowRateSI"
        Me.lblVolumeFlowRateSI.Size = New System.Drawing.Size(67, 20)
        Me.lblVolumeFlowRateSI.TabIndex = 23
        Me.lblVolumeFlowRateSI.Text = "0000.00"
        Me.lblVolumeFlowRateSI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblExitVelocitySIUnits
        '
        Me.lblExitVelocitySIUnits.AutoSize = True
        Me.lblExitVelocitySIUnits.Location = New System.Drawing.Point(392, 158)
        Me.lblExitVelocitySIUnits.Name = "lblExitVelocitySIUnits"
        Me.lblExitVelocitySIUnits.Size = New System.Drawing.Size(34, 20)
        Me.lblExitVelocitySIUnits.TabIndex = 26
        Me.lblExitVelocitySIUnits.Text = "m/s"
        '
        'lblExitVelocitySI
        '
        Me.lblExitVelocitySI.Location = New System.Drawing.Point(320, 158)
        Me.lblExitVelocitySI.Name = "lblExitVelocitySI"
        Me.lblExitVelocitySI.Size = New System.Drawing.Size(67, 20)
        Me.lblExitVelocitySI.TabIndex = 25
        Me.lblExitVelocitySI.Text = "0000.00"
        Me.lblExitVelocitySI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblExitDiameterSIUnits
        '
        Me.lblExitDiameterSIUnits.AutoSize = True
        Me.lblExitDiameterSIUnits.Location = New System.Drawing.Point(392, 198)
        Me.lblExitDiameterSIUnits.Name = "lblExitDiameterSIUnits"
        Me.lblExitDiameterSIUnits.Size = New System.Drawing.Size(22, 20)
        Me.lblExitDiameterSIUnits.TabIndex = 28
        Me.lblExitDiameterSIUnits.Text = "m"
        '
        'lblExitDiameterSI
        '
        Me.lblExitDiameterSI.Location = New System.Drawing.Point(320, 198)
        Me.lblExitDiameterSI.Name = "lblExitDiameterSI"
        Me.lblExitDiameterSI.Size = New System.Drawing.Size(67, 20)
        Me.lblExitDiameterSI.TabIndex = 27
        Me.lblExitDiameterSI.Text = "0000.00"
        Me.lblExitDiameterSI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStackHeightSIUnits
        '
        Me.lblStackHeightSIUnits.AutoSize = True
        Me.lblStackHeightSIUnits.Location = New System.Drawing.Point(392, 238)
        Me.lblStackHeightSIUnits.Name = "lblStackHeightSIUnits"
        Me.lblStackHeightSIUnits.Size = New System.Drawing.Size(22, 20)
        Me.lblStackHeightSIUnits.TabIndex = 30
        Me.lblStackHeightSIUnits.Text = "m"
        '
        'lblStackHeightSI
        '
        Me.lblStackHeightSI.Location = New System.Drawing.Point(320, 238)
        Me.lblStackHeightSI.Name = "lblStackHeightSI"
        Me.lblStackHeightSI.Size = New System.Drawing.Size(67, 20)
        Me.lblStackHeightSI.TabIndex = 29
        Me.lblStackHeightSI.Text = "0000.00"
        Me.lblStackHeightSI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblStackHeightWindSpeedSIUnits
        '
        Me.lblStackHeightWindSpeedSIUnits.AutoSize = True
        Me.lblStackHeightWindSpeedSIUnits.Location = New System.Drawing.Point(392, 315)
        Me.lblStackHeightWindSpeedSIUnits.Name = "lblStackHeightWindSpeedSIUnits"
        Me.lblStackHeightWindSpeedSIUnits.Size = New System.Drawing.Size(34, 20)
        Me.lblStackHeightWindSpeedSIUnits.TabIndex = 32
        Me.lblStackHeightWindSpeedSIUnits.Text = "m/s"
        '
        'lblStackHeightWindSpeedSI
        '
        Me.lblStackHeightWindSpeedSI.Location = New System.Drawing.Point(320, 315)
        Me.lblStackHeightWindSpeedSI.Name = "lblStackHeightWindSpeedSI"
        Me.lblStackHeightWindSpeedSI.Size = New System.Drawing.Size(67, 20)
        Me.lblStackHeightWindSpeedSI.TabIndex = 31
        Me.lblStackHeightWindSpeedSI.Text = "0000.00"
        Me.lblStackHeightWindSpeedSI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblReceptorHeightSIUnits
        '
        Me.lblReceptorHeightSIUnits.AutoSize = True
        Me.lblReceptorHeightSIUnits.Location = New System.Drawing.Point(392, 356)
        Me.lblReceptorHeightSIUnits.Name = "lblReceptorHeightSIUnits"
        Me.lblReceptorHeightSIUnits.Size = New System.Drawing.Size(22, 20)
        Me.lblReceptorHeightSIUnits.TabIndex = 34
        Me.lblReceptorHeightSIUnits.Text = "m"
        '
        'lblReceptorHeightSI
        '
        Me.lblReceptorHeightSI.Location = New System.Drawing.Point(320, 356)
        Me.lblReceptorHeightSI.Name = "lblReceptorHeightSI"
        Me.lblReceptorHeightSI.Size = New System.Drawing.Size(67, 20)
        Me.lblReceptorHeightSI.TabIndex = 33
        Me.lblReceptorHeightSI.Text = "0000.00"
        Me.lblReceptorHeightSI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDownwindDistanceSIUnits
        '
        Me.lblDownwindDistanceSIUnits.AutoSize = True
        Me.lblDownwindDistanceSIUnits.Location = New System.Drawing.Point(392, 395)
        Me.lblDownwindDistanceSIUnits.Name = "lblDownwindDistanceSIUnits"
        Me.lblDownwindDistanceSIUnits.Size = New System.Drawing.Size(22, 20)
        Me.lblDownwindDistanceSIUnits.TabIndex = 36
        Me.lblDownwindDistanceSIUnits.Text = "m"
        '
        'lblDownwindDistanceSI
        '
        Me.lblDownwindDistanceSI.Location = New System.Drawing.Point(320, 395)
        Me.lblDownwindDistanceSI.Name = "lblDownwindDistanceSI"
        Me.lblDownwindDistanceSI.Size = New System.Drawing.Size(67, 20)
        Me.lblDownwindDistanceSI.TabIndex = 35
        Me.lblDownwindDistanceSI.Text = "0000.00"
        Me.lblDownwindDistanceSI.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'lblFm
        '
        Me.lblFm.AutoSize = True
        Me.lblFm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblFm.Location = New System.Drawing.Point(583, 81)
        Me.lblFm.Name = "lblFm"
        Me.lblFm.Size = New System.Drawing.Size(31, 17)
        Me.lblFm.TabIndex = 38
        Me.lblFm.Text = "Fm:"
        Me.lblFm.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZo
        '
        Me.lblZo.AutoSize = True
        Me.lblZo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZo.Location = New System.Drawing.Point(585, 137)
        Me.lblZo.Name = "lblZo"
        Me.lblZo.Size = New System.Drawing.Size(29, 17)
        Me.lblZo.TabIndex = 39
        Me.lblZo.Text = "Zo:"
        Me.lblZo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZoLower
        '
        Me.lblZoLower.AutoSize = True
        Me.lblZoLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZoLower.Location = New System.Drawing.Point(534, 165)
        Me.lblZoLower.Name = "lblZoLower"
        Me.lblZoLower.Size = New System.Drawing.Size(80, 17)
        Me.lblZoLower.TabIndex = 40
        Me.lblZoLower.Text = "Zo - Lower:"
        Me.lblZoLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZoUpper
        '
        Me.lblZoUpper.AutoSize = True
        Me.lblZoUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZoUpper.Location = New System.Drawing.Point(533, 193)
        Me.lblZoUpper.Name = "lblZoUpper"
        Me.lblZoUpper.Size = New System.Drawing.Size(81, 17)
        Me.lblZoUpper.TabIndex = 41
        Me.lblZoUpper.Text = "Zo - Upper:"
        Me.lblZoUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNLower
        '
        Me.lblNLower.AutoSize = True
        Me.lblNLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblNLower.Location = New System.Drawing.Point(543, 221)
        Me.lblNLower.Name = "lblNLower"
        Me.lblNLower.Size = New System.Drawing.Size(71, 17)
        Me.lblNLower.TabIndex = 42
        Me.lblNLower.Text = "n - Lower:"
        Me.lblNLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNUpper
        '
        Me.lblNUpper.AutoSize = True
        Me.lblNUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblNUpper.Location = New System.Drawing.Point(542, 249)
        Me.lblNUpper.Name = "lblNUpper"
        Me.lblNUpper.Size = New System.Drawing.Size(72, 17)
        Me.lblNUpper.TabIndex = 43
        Me.lblNUpper.Text = "n - Upper:"
        Me.lblNUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUhuLower
        '
        Me.lblUhuLower.AutoSize = True
        Me.lblUhuLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUhuLower.Location = New System.Drawing.Point(512, 277)
        Me.lblUhuLower.Name = "lblUhuLower"
        Me.lblUhuLower.Size = New System.Drawing.Size(100, 17)
        Me.lblUhuLower.TabIndex = 44
        Me.lblUhuLower.Text = "Uh/U* - Lower:"
        Me.lblUhuLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblUhuUpper
        '
        Me.lblUhuUpper.AutoSize = True
        Me.lblUhuUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUhuUpper.Location = New System.Drawing.Point(511, 305)
        Me.lblUhuUpper.Name = "lblUhuUpper"
        Me.lblUhuUpper.Size = New System.Drawing.Size(101, 17)
        Me.lblUhuUpper.TabIndex = 45
        Me.lblUhuUpper.Text = "Uh/U* - Upper:"
        Me.lblUhuUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHfLower
        '
        Me.lblHfLower.AutoSize = True
        Me.lblHfLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHfLower.Location = New System.Drawing.Point(539, 333)
        Me.lblHfLower.Name = "lblHfLower"
        Me.lblHfLower.Size = New System.Drawing.Size(75, 17)
        Me.lblHfLower.TabIndex = 46
        Me.lblHfLower.Text = "hf - Lower:"
        Me.lblHfLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHd
        '
        Me.lblHd.AutoSize = True
        Me.lblHd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHd.Location = New System.Drawing.Point(586, 389)
        Me.lblHd.Name = "lblHd"
        Me.lblHd.Size = New System.Drawing.Size(28, 17)
        Me.lblHd.TabIndex = 48
        Me.lblHd.Text = "hd:"
        Me.lblHd.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHfUpper
        '
        Me.lblHfUpper.AutoSize = True
        Me.lblHfUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHfUpper.Location = New System.Drawing.Point(538, 361)
        Me.lblHfUpper.Name = "lblHfUpper"
        Me.lblHfUpper.Size = New System.Drawing.Size(76, 17)
        Me.lblHfUpper.TabIndex = 47
        Me.lblHfUpper.Text = "hf - Upper:"
        Me.lblHfUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBj
        '
        Me.lblBj.AutoSize = True
        Me.lblBj.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblBj.Location = New System.Drawing.Point(590, 109)
        Me.lblBj.Name = "lblBj"
        Me.lblBj.Size = New System.Drawing.Size(23, 17)
        Me.lblBj.TabIndex = 50
        Me.lblBj.Text = "βj:"
        Me.lblBj.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblBjResult
        '
        Me.lblBjResult.AutoSize = True
        Me.lblBjResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblBjResult.Location = New System.Drawing.Point(620, 109)
        Me.lblBjResult.Name = "lblBjResult"
        Me.lblBjResult.Size = New System.Drawing.Size(40, 17)
        Me.lblBjResult.TabIndex = 63
        Me.lblBjResult.Text = "        "
        Me.lblBjResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHxResult
        '
        Me.lblHxResult.AutoSize = True
        Me.lblHxResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHxResult.Location = New System.Drawing.Point(620, 417)
        Me.lblHxResult.Name = "lblHxResult"
        Me.lblHxResult.Size = New System.Drawing.Size(40, 17)
        Me.lblHxResult.TabIndex = 62
        Me.lblHxResult.Text = "        "
        Me.lblHxResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHdResult
        '
        Me.lblHdResult.AutoSize = True
        Me.lblHdResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHdResult.Location = New System.Drawing.Point(620, 389)
        Me.lblHdResult.Name = "lblHdResult"
        Me.lblHdResult.Size = New System.Drawing.Size(40, 17)
        Me.lblHdResult.TabIndex = 61
        Me.lblHdResult.Text = "        "
        Me.lblHdResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHfUpperResult
        '
        Me.lblHfUpperResult.AutoSize = True
        Me.lblHfUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHfUpperResult.Location = New System.Drawing.Point(620, 361)
        Me.lblHfUpperResult.Name = "lblHfUpperResult"
        Me.lblHfUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblHfUpperResult.TabIndex = 60
        Me.lblHfUpperResult.Text = "        "
        Me.lblHfUpperResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHfLowerResult
        '
        Me.lblHfLowerResult.AutoSize = True
        Me.lblHfLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHfLowerResult.Location = New System.Drawing.Point(620, 333)
        Me.lblHfLowerResult.Name = "lblHfLowerResult"
        Me.lblHfLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblHfLowerResult.TabIndex = 59
        Me.lblHfLowerResult.Text = "        "
        Me.lblHfLowerResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblUhuUpperResult
        '
        Me.lblUhuUpperResult.AutoSize = True
        Me.lblUhuUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUhuUpperResult.Location = New System.Drawing.Point(620, 305)
        Me.lblUhuUpperResult.Name = "lblUhuUpperResult"
        Me.lblUhuUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblUhuUpperResult.TabIndex = 58
        Me.lblUhuUpperResult.Text = "        "
        Me.lblUhuUpperResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblUhuLowerResult
        '
        Me.lblUhuLowerResult.AutoSize = True
        Me.lblUhuLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUhuLowerResult.Location = New System.Drawing.Point(620, 277)
        Me.lblUhuLowerResult.Name = "lblUhuLowerResult"
        Me.lblUhuLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblUhuLowerResult.TabIndex = 57
        Me.lblUhuLowerResult.Text = "        "
        Me.lblUhuLowerResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNUpperResult
        '
        Me.lblNUpperResult.AutoSize = True
        Me.lblNUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblNUpperResult.Location = New System.Drawing.Point(620, 249)
        Me.lblNUpperResult.Name = "lblNUpperResult"
        Me.lblNUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblNUpperResult.TabIndex = 56
        Me.lblNUpperResult.Text = "        "
        Me.lblNUpperResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNLowerResult
        '
        Me.lblNLowerResult.AutoSize = True
        Me.lblNLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblNLowerResult.Location = New System.Drawing.Point(620, 221)
        Me.lblNLowerResult.Name = "lblNLowerResult"
        Me.lblNLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblNLowerResult.TabIndex = 55
        Me.lblNLowerResult.Text = "        "
        Me.lblNLowerResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblZoUpperResult
        '
        Me.lblZoUpperResult.AutoSize = True
        Me.lblZoUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZoUpperResult.Location = New System.Drawing.Point(620, 193)
        Me.lblZoUpperResult.Name = "lblZoUpperResult"
        Me.lblZoUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblZoUpperResult.TabIndex = 54
        Me.lblZoUpperResult.Text = "        "
        Me.lblZoUpperResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblZoLowerResult
        '
        Me.lblZoLowerResult.AutoSize = True
        Me.lblZoLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZoLowerResult.Location = New System.Drawing.Point(620, 165)
        Me.lblZoLowerResult.Name = "lblZoLowerResult"
        Me.lblZoLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblZoLowerResult.TabIndex = 53
        Me.lblZoLowerResult.Text = "        "
        Me.lblZoLowerResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblZoResult
        '
        Me.lblZoResult.AutoSize = True
        Me.lblZoResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZoResult.Location = New System.Drawing.Point(620, 137)
        Me.lblZoResult.Name = "lblZoResult"
        Me.lblZoResult.Size = New System.Drawing.Size(40, 17)
        Me.lblZoResult.TabIndex = 52
        Me.lblZoResult.Text = "        "
        Me.lblZoResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFmResult
        '
        Me.lblFmResult.AutoSize = True
        Me.lblFmResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblFmResult.Location = New System.Drawing.Point(620, 81)
        Me.lblFmResult.Name = "lblFmResult"
        Me.lblFmResult.Size = New System.Drawing.Size(40, 17)
        Me.lblFmResult.TabIndex = 51
        Me.lblFmResult.Text = "        "
        Me.lblFmResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBjUnit
        '
        Me.lblBjUnit.AutoSize = True
        Me.lblBjUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblBjUnit.Location = New System.Drawing.Point(686, 109)
        Me.lblBjUnit.Name = "lblBjUnit"
        Me.lblBjUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblBjUnit.TabIndex = 76
        Me.lblBjUnit.Text = "( - )"
        '
        'lblHxUnit
        '
        Me.lblHxUnit.AutoSize = True
        Me.lblHxUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHxUnit.Location = New System.Drawing.Point(686, 417)
        Me.lblHxUnit.Name = "lblHxUnit"
        Me.lblHxUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblHxUnit.TabIndex = 75
        Me.lblHxUnit.Text = "m"
        '
        'lblHdUnit
        '
        Me.lblHdUnit.AutoSize = True
        Me.lblHdUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHdUnit.Location = New System.Drawing.Point(686, 389)
        Me.lblHdUnit.Name = "lblHdUnit"
        Me.lblHdUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblHdUnit.TabIndex = 74
        Me.lblHdUnit.Text = "m"
        '
        'lblHfUpperUnit
        '
        Me.lblHfUpperUnit.AutoSize = True
        Me.lblHfUpperUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHfUpperUnit.Location = New System.Drawing.Point(686, 361)
        Me.lblHfUpperUnit.Name = "lblHfUpperUnit"
        Me.lblHfUpperUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblHfUpperUnit.TabIndex = 73
        Me.lblHfUpperUnit.Text = "m"
        '
        'lblHfLowerUnit
        '
        Me.lblHfLowerUnit.AutoSize = True
        Me.lblHfLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHfLowerUnit.Location = New System.Drawing.Point(686, 333)
        Me.lblHfLowerUnit.Name = "lblHfLowerUnit"
        Me.lblHfLowerUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblHfLowerUnit.TabIndex = 72
        Me.lblHfLowerUnit.Text = "m"
        '
        'lblUhuUpperUnit
        '
        Me.lblUhuUpperUnit.AutoSize = True
        Me.lblUhuUpperUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUhuUpperUnit.Location = New System.Drawing.Point(686, 305)
        Me.lblUhuUpperUnit.Name = "lblUhuUpperUnit"
        Me.lblUhuUpperUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblUhuUpperUnit.TabIndex = 71
        Me.lblUhuUpperUnit.Text = "( - )"
        '
        'lblUhuLowerUnit
        '
        Me.lblUhuLowerUnit.AutoSize = True
        Me.lblUhuLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblUhuLowerUnit.Location = New System.Drawing.Point(686, 277)
        Me.lblUhuLowerUnit.Name = "lblUhuLowerUnit"
        Me.lblUhuLowerUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblUhuLowerUnit.TabIndex = 70
        Me.lblUhuLowerUnit.Text = "( - )"
        '
        'lblNUpperUnit
        '
        Me.lblNUpperUnit.AutoSize = True
        Me.lblNUpperUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblNUpperUnit.Location = New System.Drawing.Point(686, 249)
        Me.lblNUpperUnit.Name = "lblNUpperUnit"
        Me.lblNUpperUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblNUpperUnit.TabIndex = 69
        Me.lblNUpperUnit.Text = "( - )"
        '
        'lblNLowerUnit
        '
        Me.lblNLowerUnit.AutoSize = True
        Me.lblNLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblNLowerUnit.Location = New System.Drawing.Point(686, 221)
        Me.lblNLowerUnit.Name = "lblNLowerUnit"
        Me.lblNLowerUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblNLowerUnit.TabIndex = 68
        Me.lblNLowerUnit.Text = "( - )"
        '
        'lblZoUpperUnit
        '
        Me.lblZoUpperUnit.AutoSize = True
        Me.lblZoUpperUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZoUpperUnit.Location = New System.Drawing.Point(686, 193)
        Me.lblZoUpperUnit.Name = "lblZoUpperUnit"
        Me.lblZoUpperUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblZoUpperUnit.TabIndex = 67
        Me.lblZoUpperUnit.Text = "m"
        '
        'lblZoLowerUnit
        '
        Me.lblZoLowerUnit.AutoSize = True
        Me.lblZoLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZoLowerUnit.Location = New System.Drawing.Point(686, 165)
        Me.lblZoLowerUnit.Name = "lblZoLowerUnit"
        Me.lblZoLowerUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblZoLowerUnit.TabIndex = 66
        Me.lblZoLowerUnit.Text = "m"
        '
        'lblZoUnit
        '
        Me.lblZoUnit.AutoSize = True
        Me.lblZoUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZoUnit.Location = New System.Drawing.Point(686, 137)
        Me.lblZoUnit.Name = "lblZoUnit"
        Me.lblZoUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblZoUnit.TabIndex = 65
        Me.lblZoUnit.Text = "m"
        '
        'lblFmUnit
        '
        Me.lblFmUnit.AutoSize = True
        Me.lblFmUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblFmUnit.Location = New System.Drawing.Point(686, 81)
        Me.lblFmUnit.Name = "lblFmUnit"
        Me.lblFmUnit.Size = New System.Drawing.Size(39, 17)
        Me.lblFmUnit.TabIndex = 64
        Me.lblFmUnit.Text = "m⁴/s²"
        '
        'lblHx
        '
        Me.lblHx.AutoSize = True
        Me.lblHx.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHx.Location = New System.Drawing.Point(588, 417)
        Me.lblHx.Name = "lblHx"
        Me.lblHx.Size = New System.Drawing.Size(26, 17)
        Me.lblHx.TabIndex = 49
        Me.lblHx.Text = "hx:"
        Me.lblHx.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHrUpperUnit
        '
        Me.lblHrUpperUnit.AutoSize = True
        Me.lblHrUpperUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHrUpperUnit.Location = New System.Drawing.Point(934, 109)
        Me.lblHrUpperUnit.Name = "lblHrUpperUnit"
        Me.lblHrUpperUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblHrUpperUnit.TabIndex = 115
        Me.lblHrUpperUnit.Text = "m"
        '
        'lblSyUpperUNit
        '
        Me.lblSyUpperUNit.AutoSize = True
        Me.lblSyUpperUNit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSyUpperUNit.Location = New System.Drawing.Point(934, 417)
        Me.lblSyUpperUNit.Name = "lblSyUpperUNit"
        Me.lblSyUpperUNit.Size = New System.Drawing.Size(19, 17)
        Me.lblSyUpperUNit.TabIndex = 114
        Me.lblSyUpperUNit.Text = "m"
        '
        'lblSyLowerUnit
        '
        Me.lblSyLowerUnit.AutoSize = True
        Me.lblSyLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSyLowerUnit.Location = New System.Drawing.Point(934, 389)
        Me.lblSyLowerUnit.Name = "lblSyLowerUnit"
        Me.lblSyLowerUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblSyLowerUnit.TabIndex = 113
        Me.lblSyLowerUnit.Text = "m"
        '
        'lblSoUnit
        '
        Me.lblSoUnit.AutoSize = True
        Me.lblSoUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSoUnit.Location = New System.Drawing.Point(934, 361)
        Me.lblSoUnit.Name = "lblSoUnit"
        Me.lblSoUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblSoUnit.TabIndex = 112
        Me.lblSoUnit.Text = "m"
        '
        'lblIzUpperUnit
        '
        Me.lblIzUpperUnit.AutoSize = True
        Me.lblIzUpperUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIzUpperUnit.Location = New System.Drawing.Point(934, 333)
        Me.lblIzUpperUnit.Name = "lblIzUpperUnit"
        Me.lblIzUpperUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblIzUpperUnit.TabIndex = 111
        Me.lblIzUpperUnit.Text = "( - )"
        '
        'lblIzLowerUnit
        '
        Me.lblIzLowerUnit.AutoSize = True
        Me.lblIzLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIzLowerUnit.Location = New System.Drawing.Point(934, 305)
        Me.lblIzLowerUnit.Name = "lblIzLowerUnit"
        Me.lblIzLowerUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblIzLowerUnit.TabIndex = 110
        Me.lblIzLowerUnit.Text = "( - )"
        '
        'lblIyUpperUNit
        '
        Me.lblIyUpperUNit.AutoSize = True
        Me.lblIyUpperUNit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIyUpperUNit.Location = New System.Drawing.Point(934, 277)
        Me.lblIyUpperUNit.Name = "lblIyUpperUNit"
        Me.lblIyUpperUNit.Size = New System.Drawing.Size(31, 17)
        Me.lblIyUpperUNit.TabIndex = 109
        Me.lblIyUpperUNit.Text = "( - )"
        '
        'lblIyLowerUnit
        '
        Me.lblIyLowerUnit.AutoSize = True
        Me.lblIyLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIyLowerUnit.Location = New System.Drawing.Point(934, 249)
        Me.lblIyLowerUnit.Name = "lblIyLowerUnit"
        Me.lblIyLowerUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblIyLowerUnit.TabIndex = 108
        Me.lblIyLowerUnit.Text = "( - )"
        '
        'lblIxUpperUNit
        '
        Me.lblIxUpperUNit.AutoSize = True
        Me.lblIxUpperUNit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIxUpperUNit.Location = New System.Drawing.Point(934, 221)
        Me.lblIxUpperUNit.Name = "lblIxUpperUNit"
        Me.lblIxUpperUNit.Size = New System.Drawing.Size(31, 17)
        Me.lblIxUpperUNit.TabIndex = 107
        Me.lblIxUpperUNit.Text = "( - )"
        '
        'lblIxLowerUnit
        '
        Me.lblIxLowerUnit.AutoSize = True
        Me.lblIxLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIxLowerUnit.Location = New System.Drawing.Point(934, 193)
        Me.lblIxLowerUnit.Name = "lblIxLowerUnit"
        Me.lblIxLowerUnit.Size = New System.Drawing.Size(31, 17)
        Me.lblIxLowerUnit.TabIndex = 106
        Me.lblIxLowerUnit.Text = "( - )"
        '
        'lblZUpperUnit
        '
        Me.lblZUpperUnit.AutoSize = True
        Me.lblZUpperUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZUpperUnit.Location = New System.Drawing.Point(934, 165)
        Me.lblZUpperUnit.Name = "lblZUpperUnit"
        Me.lblZUpperUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblZUpperUnit.TabIndex = 105
        Me.lblZUpperUnit.Text = "m"
        '
        'lblZLowerUnit
        '
        Me.lblZLowerUnit.AutoSize = True
        Me.lblZLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZLowerUnit.Location = New System.Drawing.Point(934, 137)
        Me.lblZLowerUnit.Name = "lblZLowerUnit"
        Me.lblZLowerUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblZLowerUnit.TabIndex = 104
        Me.lblZLowerUnit.Text = "m"
        '
        'lblHrLowerUnit
        '
        Me.lblHrLowerUnit.AutoSize = True
        Me.lblHrLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHrLowerUnit.Location = New System.Drawing.Point(934, 81)
        Me.lblHrLowerUnit.Name = "lblHrLowerUnit"
        Me.lblHrLowerUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblHrLowerUnit.TabIndex = 103
        Me.lblHrLowerUnit.Text = "m"
        '
        'lblHrUpperResult
        '
        Me.lblHrUpperResult.AutoSize = True
        Me.lblHrUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHrUpperResult.Location = New System.Drawing.Point(868, 109)
        Me.lblHrUpperResult.Name = "lblHrUpperResult"
        Me.lblHrUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblHrUpperResult.TabIndex = 102
        Me.lblHrUpperResult.Text = "        "
        Me.lblHrUpperResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSyUpperResult
        '
        Me.lblSyUpperResult.AutoSize = True
        Me.lblSyUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSyUpperResult.Location = New System.Drawing.Point(868, 417)
        Me.lblSyUpperResult.Name = "lblSyUpperResult"
        Me.lblSyUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblSyUpperResult.TabIndex = 101
        Me.lblSyUpperResult.Text = "        "
        Me.lblSyUpperResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSyLowerResult
        '
        Me.lblSyLowerResult.AutoSize = True
        Me.lblSyLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSyLowerResult.Location = New System.Drawing.Point(868, 389)
        Me.lblSyLowerResult.Name = "lblSyLowerResult"
        Me.lblSyLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblSyLowerResult.TabIndex = 100
        Me.lblSyLowerResult.Text = "        "
        Me.lblSyLowerResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSoResult
        '
        Me.lblSoResult.AutoSize = True
        Me.lblSoResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSoResult.Location = New System.Drawing.Point(868, 361)
        Me.lblSoResult.Name = "lblSoResult"
        Me.lblSoResult.Size = New System.Drawing.Size(40, 17)
        Me.lblSoResult.TabIndex = 99
        Me.lblSoResult.Text = "        "
        Me.lblSoResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIzUpperResult
        '
        Me.lblIzUpperResult.AutoSize = True
        Me.lblIzUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIzUpperResult.Location = New System.Drawing.Point(868, 333)
        Me.lblIzUpperResult.Name = "lblIzUpperResult"
        Me.lblIzUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblIzUpperResult.TabIndex = 98
        Me.lblIzUpperResult.Text = "        "
        Me.lblIzUpperResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIzLowerResult
        '
        Me.lblIzLowerResult.AutoSize = True
        Me.lblIzLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIzLowerResult.Location = New System.Drawing.Point(868, 305)
        Me.lblIzLowerResult.Name = "lblIzLowerResult"
        Me.lblIzLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblIzLowerResult.TabIndex = 97
        Me.lblIzLowerResult.Text = "        "
        Me.lblIzLowerResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIyUpperResult
        '
        Me.lblIyUpperResult.AutoSize = True
        Me.lblIyUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIyUpperResult.Location = New System.Drawing.Point(868, 277)
        Me.lblIyUpperResult.Name = "lblIyUpperResult"
        Me.lblIyUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblIyUpperResult.TabIndex = 96
        Me.lblIyUpperResult.Text = "        "
        Me.lblIyUpperResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIyLowerResult
        '
        Me.lblIyLowerResult.AutoSize = True
        Me.lblIyLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIyLowerResult.Location = New System.Drawing.Point(868, 249)
        Me.lblIyLowerResult.Name = "lblIyLowerResult"
        Me.lblIyLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblIyLowerResult.TabIndex = 95
        Me.lblIyLowerResult.Text = "        "
        Me.lblIyLowerResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIxUpperResult
        '
        Me.lblIxUpperResult.AutoSize = True
        Me.lblIxUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIxUpperResult.Location = New System.Drawing.Point(868, 221)
        Me.lblIxUpperResult.Name = "lblIxUpperResult"
        Me.lblIxUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblIxUpperResult.TabIndex = 94
        Me.lblIxUpperResult.Text = "        "
        Me.lblIxUpperResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIxLowerResult
        '
        Me.lblIxLowerResult.AutoSize = True
        Me.lblIxLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIxLowerResult.Location = New System.Drawing.Point(868, 193)
        Me.lblIxLowerResult.Name = "lblIxLowerResult"
        Me.lblIxLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblIxLowerResult.TabIndex = 93
        Me.lblIxLowerResult.Text = "        "
        Me.lblIxLowerResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZetaUpperResult
        '
        Me.lblZetaUpperResult.AutoSize = True
        Me.lblZetaUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZetaUpperResult.Location = New System.Drawing.Point(868, 165)
        Me.lblZetaUpperResult.Name = "lblZetaUpperResult"
        Me.lblZetaUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblZetaUpperResult.TabIndex = 92
        Me.lblZetaUpperResult.Text = "        "
        Me.lblZetaUpperResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZetaLowerResult
        '
        Me.lblZetaLowerResult.AutoSize = True
        Me.lblZetaLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZetaLowerResult.Location = New System.Drawing.Point(868, 137)
        Me.lblZetaLowerResult.Name = "lblZetaLowerResult"
        Me.lblZetaLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblZetaLowerResult.TabIndex = 91
        Me.lblZetaLowerResult.Text = "        "
        Me.lblZetaLowerResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHrLowerResult
        '
        Me.lblHrLowerResult.AutoSize = True
        Me.lblHrLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHrLowerResult.Location = New System.Drawing.Point(868, 81)
        Me.lblHrLowerResult.Name = "lblHrLowerResult"
        Me.lblHrLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblHrLowerResult.TabIndex = 90
        Me.lblHrLowerResult.Text = "        "
        Me.lblHrLowerResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHrUpper
        '
        Me.lblHrUpper.AutoSize = True
        Me.lblHrUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHrUpper.Location = New System.Drawing.Point(785, 109)
        Me.lblHrUpper.Name = "lblHrUpper"
        Me.lblHrUpper.Size = New System.Drawing.Size(77, 17)
        Me.lblHrUpper.TabIndex = 89
        Me.lblHrUpper.Text = "hr - Upper:"
        Me.lblHrUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSyUpper
        '
        Me.lblSyUpper.AutoSize = True
        Me.lblSyUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSyUpper.Location = New System.Drawing.Point(782, 417)
        Me.lblSyUpper.Name = "lblSyUpper"
        Me.lblSyUpper.Size = New System.Drawing.Size(79, 17)
        Me.lblSyUpper.TabIndex = 88
        Me.lblSyUpper.Text = "σy - Upper:"
        Me.lblSyUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSyLower
        '
        Me.lblSyLower.AutoSize = True
        Me.lblSyLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSyLower.Location = New System.Drawing.Point(783, 389)
        Me.lblSyLower.Name = "lblSyLower"
        Me.lblSyLower.Size = New System.Drawing.Size(78, 17)
        Me.lblSyLower.TabIndex = 87
        Me.lblSyLower.Text = "σy - Lower:"
        Me.lblSyLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSo
        '
        Me.lblSo.AutoSize = True
        Me.lblSo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSo.Location = New System.Drawing.Point(837, 361)
        Me.lblSo.Name = "lblSo"
        Me.lblSo.Size = New System.Drawing.Size(25, 17)
        Me.lblSo.TabIndex = 86
        Me.lblSo.Text = "S₀:"
        Me.lblSo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIzUpper
        '
        Me.lblIzUpper.AutoSize = True
        Me.lblIzUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIzUpper.Location = New System.Drawing.Point(788, 333)
        Me.lblIzUpper.Name = "lblIzUpper"
        Me.lblIzUpper.Size = New System.Drawing.Size(74, 17)
        Me.lblIzUpper.TabIndex = 85
        Me.lblIzUpper.Text = "Iz - Upper:"
        Me.lblIzUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIzLower
        '
        Me.lblIzLower.AutoSize = True
        Me.lblIzLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIzLower.Location = New System.Drawing.Point(789, 305)
        Me.lblIzLower.Name = "lblIzLower"
        Me.lblIzLower.Size = New System.Drawing.Size(73, 17)
        Me.lblIzLower.TabIndex = 84
        Me.lblIzLower.Text = "Iz - Lower:"
        Me.lblIzLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LblIyUpper
        '
        Me.LblIyUpper.AutoSize = True
        Me.LblIyUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.LblIyUpper.Location = New System.Drawing.Point(788, 277)
        Me.LblIyUpper.Name = "LblIyUpper"
        Me.LblIyUpper.Size = New System.Drawing.Size(74, 17)
        Me.LblIyUpper.TabIndex = 83
        Me.LblIyUpper.Text = "Iy - Upper:"
        Me.LblIyUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIyLower
        '
        Me.lblIyLower.AutoSize = True
        Me.lblIyLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIyLower.Location = New System.Drawing.Point(789, 249)
        Me.lblIyLower.Name = "lblIyLower"
        Me.lblIyLower.Size = New System.Drawing.Size(73, 17)
        Me.lblIyLower.TabIndex = 82
        Me.lblIyLower.Text = "Iy - Lower:"
        Me.lblIyLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIxUpper
        '
        Me.lblIxUpper.AutoSize = True
        Me.lblIxUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIxUpper.Location = New System.Drawing.Point(789, 221)
        Me.lblIxUpper.Name = "lblIxUpper"
        Me.lblIxUpper.Size = New System.Drawing.Size(73, 17)
        Me.lblIxUpper.TabIndex = 81
        Me.lblIxUpper.Text = "Ix - Upper:"
        Me.lblIxUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblIxLower
        '
        Me.lblIxLower.AutoSize = True
        Me.lblIxLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblIxLower.Location = New System.Drawing.Point(790, 193)
        Me.lblIxLower.Name = "lblIxLower"
        Me.lblIxLower.Size = New System.Drawing.Size(72, 17)
        Me.lblIxLower.TabIndex = 80
        Me.lblIxLower.Text = "Ix - Lower:"
        Me.lblIxLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZetaUpper
        '
        Me.lblZetaUpper.AutoSize = True
        Me.lblZetaUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZetaUpper.Location = New System.Drawing.Point(791, 165)
        Me.lblZetaUpper.Name = "lblZetaUpper"
        Me.lblZetaUpper.Size = New System.Drawing.Size(71, 17)
        Me.lblZetaUpper.TabIndex = 79
        Me.lblZetaUpper.Text = "z - Upper:"
        Me.lblZetaUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblZetaLower
        '
        Me.lblZetaLower.AutoSize = True
        Me.lblZetaLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblZetaLower.Location = New System.Drawing.Point(792, 137)
        Me.lblZetaLower.Name = "lblZetaLower"
        Me.lblZetaLower.Size = New System.Drawing.Size(70, 17)
        Me.lblZetaLower.TabIndex = 78
        Me.lblZetaLower.Text = "z - Lower:"
        Me.lblZetaLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblHrLower
        '
        Me.lblHrLower.AutoSize = True
        Me.lblHrLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblHrLower.Location = New System.Drawing.Point(786, 81)
        Me.lblHrLower.Name = "lblHrLower"
        Me.lblHrLower.Size = New System.Drawing.Size(76, 17)
        Me.lblHrLower.TabIndex = 77
        Me.lblHrLower.Text = "hr - Lower:"
        Me.lblHrLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSzUpperUNit
        '
        Me.lblSzUpperUNit.AutoSize = True
        Me.lblSzUpperUNit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSzUpperUNit.Location = New System.Drawing.Point(934, 474)
        Me.lblSzUpperUNit.Name = "lblSzUpperUNit"
        Me.lblSzUpperUNit.Size = New System.Drawing.Size(19, 17)
        Me.lblSzUpperUNit.TabIndex = 121
        Me.lblSzUpperUNit.Text = "m"
        '
        'lblSzLowerUnit
        '
        Me.lblSzLowerUnit.AutoSize = True
        Me.lblSzLowerUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSzLowerUnit.Location = New System.Drawing.Point(934, 446)
        Me.lblSzLowerUnit.Name = "lblSzLowerUnit"
        Me.lblSzLowerUnit.Size = New System.Drawing.Size(19, 17)
        Me.lblSzLowerUnit.TabIndex = 120
        Me.lblSzLowerUnit.Text = "m"
        '
        'lblSzUpperResult
        '
        Me.lblSzUpperResult.AutoSize = True
        Me.lblSzUpperResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSzUpperResult.Location = New System.Drawing.Point(868, 474)
        Me.lblSzUpperResult.Name = "lblSzUpperResult"
        Me.lblSzUpperResult.Size = New System.Drawing.Size(40, 17)
        Me.lblSzUpperResult.TabIndex = 119
        Me.lblSzUpperResult.Text = "        "
        Me.lblSzUpperResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSzLowerResult
        '
        Me.lblSzLowerResult.AutoSize = True
        Me.lblSzLowerResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSzLowerResult.Location = New System.Drawing.Point(868, 446)
        Me.lblSzLowerResult.Name = "lblSzLowerResult"
        Me.lblSzLowerResult.Size = New System.Drawing.Size(40, 17)
        Me.lblSzLowerResult.TabIndex = 118
        Me.lblSzLowerResult.Text = "        "
        Me.lblSzLowerResult.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSzUpper
        '
        Me.lblSzUpper.AutoSize = True
        Me.lblSzUpper.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSzUpper.Location = New System.Drawing.Point(782, 474)
        Me.lblSzUpper.Name = "lblSzUpper"
        Me.lblSzUpper.Size = New System.Drawing.Size(79, 17)
        Me.lblSzUpper.TabIndex = 117
        Me.lblSzUpper.Text = "σz - Upper:"
        Me.lblSzUpper.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSzLower
        '
        Me.lblSzLower.AutoSize = True
        Me.lblSzLower.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.lblSzLower.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSzLower.Location = New System.Drawing.Point(783, 446)
        Me.lblSzLower.Name = "lblSzLower"
        Me.lblSzLower.Size = New System.Drawing.Size(78, 17)
        Me.lblSzLower.TabIndex = 116
        Me.lblSzLower.Text = "σz - Lower:"
        Me.lblSzLower.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(232, 432)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(120, 45)
        Me.btnCalculate.TabIndex = 122
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'lblCm
        '
        Me.lblCm.AutoSize = True
        Me.lblCm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCm.Location = New System.Drawing.Point(684, 536)
        Me.lblCm.Name = "lblCm"
        Me.lblCm.Size = New System.Drawing.Size(65, 20)
        Me.lblCm.TabIndex = 123
        Me.lblCm.Text = "C / M ="
        '
        'lblCmResult
        '
        Me.lblCmResult.AutoSize = True
        Me.lblCmResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCmResult.Location = New System.Drawing.Point(752, 536)
        Me.lblCmResult.Name = "lblCmResult"
        Me.lblCmResult.Size = New System.Drawing.Size(74, 20)
        Me.lblCmResult.TabIndex = 124
        Me.lblCmResult.Text = "00000.0"
        Me.lblCmResult.Visible = False
        '
        'lblCmUnit
        '
        Me.lblCmUnit.AutoSize = True
        Me.lblCmUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCmUnit.Location = New System.Drawing.Point(832, 536)
        Me.lblCmUnit.Name = "lblCmUnit"
        Me.lblCmUnit.Size = New System.Drawing.Size(113, 20)
        Me.lblCmUnit.TabIndex = 125
        Me.lblCmUnit.Text = "µg/m³ per g/s"
        Me.lblCmUnit.Visible = False
        '
        'lblDilution
        '
        Me.lblDilution.AutoSize = True
        Me.lblDilution.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDilution.Location = New System.Drawing.Point(664, 512)
        Me.lblDilution.Name = "lblDilution"
        Me.lblDilution.Size = New System.Drawing.Size(85, 20)
        Me.lblDilution.TabIndex = 126
        Me.lblDilution.Text = "Dilution ="
        '
        'lblDilutionRatioResult
        '
        Me.lblDilutionRatioResult.AutoSize = True
        Me.lblDilutionRatioResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDilutionRatioResult.Location = New System.Drawing.Point(752, 512)
        Me.lblDilutionRatioResult.Name = "lblDilutionRatioResult"
        Me.lblDilutionRatioResult.Size = New System.Drawing.Size(79, 20)
        Me.lblDilutionRatioResult.TabIndex = 127
        Me.lblDilutionRatioResult.Text = "1 : 463.3"
        Me.lblDilutionRatioResult.Visible = False
        '
        'pbEvrebex
        '
        Me.pbEvrebex.Image = Global.DilutionCalc.My.Resources.Resources.logo_evrebex
        Me.pbEvrebex.InitialImage = Global.DilutionCalc.My.Resources.Resources.logo_evrebex
        Me.pbEvrebex.Location = New System.Drawing.Point(16, 488)
        Me.pbEvrebex.Name = "pbEvrebex"
        Me.pbEvrebex.Size = New System.Drawing.Size(104, 72)
        Me.pbEvrebex.TabIndex = 128
        Me.pbEvrebex.TabStop = False
        '
        'btnResetCalc
        '
        Me.btnResetCalc.Enabled = False
        Me.btnResetCalc.Location = New System.Drawing.Point(232, 432)
        Me.btnResetCalc.Name = "btnResetCalc"
        Me.btnResetCalc.Size = New System.Drawing.Size(120, 45)
        Me.btnResetCalc.TabIndex = 129
        Me.btnResetCalc.Text = "Reset"
        Me.btnResetCalc.UseVisualStyleBackColor = True
        Me.btnResetCalc.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(985, 570)
        Me.ShapeContainer1.TabIndex = 130
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 527
        Me.LineShape2.X2 = 958
        Me.LineShape2.Y1 = 64
        Me.LineShape2.Y2 = 64
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 20
        Me.LineShape1.X2 = 430
        Me.LineShape1.Y1 = 64
        Me.LineShape1.Y2 = 64
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 570)
        Me.Controls.Add(Me.btnResetCalc)
        Me.Controls.Add(Me.pbEvrebex)
        Me.Controls.Add(Me.lblDilutionRatioResult)
        Me.Controls.Add(Me.lblDilution)
        Me.Controls.Add(Me.lblCmUnit)
        Me.Controls.Add(Me.lblCmResult)
        Me.Controls.Add(Me.lblCm)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.lblSzUpperUNit)
        Me.Controls.Add(Me.lblSzLowerUnit)
        Me.Controls.Add(Me.lblSzUpperResult)
        Me.Controls.Add(Me.lblSzLowerResult)
        Me.Controls.Add(Me.lblSzUpper)
        Me.Controls.Add(Me.lblSzLower)
        Me.Controls.Add(Me.lblHrUpperUnit)
        Me.Controls.Add(Me.lblSyUpperUNit)
        Me.Controls.Add(Me.lblSyLowerUnit)
        Me.Controls.Add(Me.lblSoUnit)
        Me.Controls.Add(Me.lblIzUpperUnit)
        Me.Controls.Add(Me.lblIzLowerUnit)
        Me.Controls.Add(Me.lblIyUpperUNit)
        Me.Controls.Add(Me.lblIyLowerUnit)
        Me.Controls.Add(Me.lblIxUpperUNit)
        Me.Controls.Add(Me.lblIxLowerUnit)
        Me.Controls.Add(Me.lblZUpperUnit)
        Me.Controls.Add(Me.lblZLowerUnit)
        Me.Controls.Add(Me.lblHrLowerUnit)
        Me.Controls.Add(Me.lblHrUpperResult)
        Me.Controls.Add(Me.lblSyUpperResult)
        Me.Controls.Add(Me.lblSyLowerResult)
        Me.Controls.Add(Me.lblSoResult)
        Me.Controls.Add(Me.lblIzUpperResult)
        Me.Controls.Add(Me.lblIzLowerResult)
        Me.Controls.Add(Me.lblIyUpperResult)
        Me.Controls.Add(Me.lblIyLowerResult)
        Me.Controls.Add(Me.lblIxUpperResult)
        Me.Controls.Add(Me.lblIxLowerResult)
        Me.Controls.Add(Me.lblZetaUpperResult)
        Me.Controls.Add(Me.lblZetaLowerResult)
        Me.Controls.Add(Me.lblHrLowerResult)
        Me.Controls.Add(Me.lblHrUpper)
        Me.Controls.Add(Me.lblSyUpper)
        Me.Controls.Add(Me.lblSyLower)
        Me.Controls.Add(Me.lblSo)
        Me.Controls.Add(Me.lblIzUpper)
        Me.Controls.Add(Me.lblIzLower)
        Me.Controls.Add(Me.LblIyUpper)
        Me.Controls.Add(Me.lblIyLower)
        Me.Controls.Add(Me.lblIxUpper)
        Me.Controls.Add(Me.lblIxLower)
        Me.Controls.Add(Me.lblZetaUpper)
        Me.Controls.Add(Me.lblZetaLower)
        Me.Controls.Add(Me.lblHrLower)
        Me.Controls.Add(Me.lblBjUnit)
        Me.Controls.Add(Me.lblHxUnit)
        Me.Controls.Add(Me.lblHdUnit)
        Me.Controls.Add(Me.lblHfUpperUnit)
        Me.Controls.Add(Me.lblHfLowerUnit)
        Me.Controls.Add(Me.lblUhuUpperUnit)
        Me.Controls.Add(Me.lblUhuLowerUnit)
        Me.Controls.Add(Me.lblNUpperUnit)
        Me.Controls.Add(Me.lblNLowerUnit)
        Me.Controls.Add(Me.lblZoUpperUnit)
        Me.Controls.Add(Me.lblZoLowerUnit)
        Me.Controls.Add(Me.lblZoUnit)
        Me.Controls.Add(Me.lblFmUnit)
        Me.Controls.Add(Me.lblBjResult)
        Me.Controls.Add(Me.lblHxResult)
        Me.Controls.Add(Me.lblHdResult)
        Me.Controls.Add(Me.lblHfUpperResult)
        Me.Controls.Add(Me.lblHfLowerResult)
        Me.Controls.Add(Me.lblUhuUpperResult)
        Me.Controls.Add(Me.lblUhuLowerResult)
        Me.Controls.Add(Me.lblNUpperResult)
        Me.Controls.Add(Me.lblNLowerResult)
        Me.Controls.Add(Me.lblZoUpperResult)
        Me.Controls.Add(Me.lblZoLowerResult)
        Me.Controls.Add(Me.lblZoResult)
        Me.Controls.Add(Me.lblFmResult)
        Me.Controls.Add(Me.lblBj)
        Me.Controls.Add(Me.lblHx)
        Me.Controls.Add(Me.lblHd)
        Me.Controls.Add(Me.lblHfUpper)
        Me.Controls.Add(Me.lblHfLower)
        Me.Controls.Add(Me.lblUhuUpper)
        Me.Controls.Add(Me.lblUhuLower)
        Me.Controls.Add(Me.lblNUpper)
        Me.Controls.Add(Me.lblNLower)
        Me.Controls.Add(Me.lblZoUpper)
        Me.Controls.Add(Me.lblZoLower)
        Me.Controls.Add(Me.lblZo)
        Me.Controls.Add(Me.lblFm)
        Me.Controls.Add(Me.lblDownwindDistanceSIUnits)
        Me.Controls.Add(Me.lblDownwindDistanceSI)
        Me.Controls.Add(Me.lblReceptorHeightSIUnits)
        Me.Controls.Add(Me.lblReceptorHeightSI)
        Me.Controls.Add(Me.lblStackHeightWindSpeedSIUnits)
        Me.Controls.Add(Me.lblStackHeightWindSpeedSI)
        Me.Controls.Add(Me.lblStackHeightSIUnits)
        Me.Controls.Add(Me.lblStackHeightSI)
        Me.Controls.Add(Me.lblExitDiameterSIUnits)
        Me.Controls.Add(Me.lblExitDiameterSI)
        Me.Controls.Add(Me.lblExitVelocitySIUnits)
        Me.Controls.Add(Me.lblExitVelocitySI)
        Me.Controls.Add(Me.lblVolumeFlowRateSIUnits)
        Me.Controls.Add(Me.lblVolumeFlowRateSI)
        Me.Controls.Add(Me.lblBuildingHeightSIUnits)
        Me.Controls.Add(Me.lblBuildingHeightSI)
        Me.Controls.Add(Me.comboSurfaceClassification)
        Me.Controls.Add(Me.txtDownwindDistance)
        Me.Controls.Add(Me.txtReceptorHeight)
        Me.Controls.Add(Me.txtStackHeightWindSpeed)
        Me.Controls.Add(Me.txtStackHeight)
        Me.Controls.Add(Me.txtExitDiameter)
        Me.Controls.Add(Me.txtExitVelocity)
        Me.Controls.Add(Me.txtVolumeFlowRate)
        Me.Controls.Add(Me.txtBuildingHeight)
        Me.Controls.Add(Me.lblDownwindDistance)
        Me.Controls.Add(Me.lblReceptorHeight)
        Me.Controls.Add(Me.lblStackHeightWindSpeed)
        Me.Controls.Add(Me.lblSurfaceClassification)
        Me.Controls.Add(Me.lblStackHeight)
        Me.Controls.Add(Me.lblExitDiameter)
        Me.Controls.Add(Me.lblExitVelocity)
        Me.Controls.Add(Me.lblVolumeFlowRate)
        Me.Controls.Add(Me.lblBuildingHeight)
        Me.Controls.Add(Me.lblCalculatedParams)
        Me.Controls.Add(Me.lblModelInput)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.Text = "Dispersion Calc"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pbEvrebex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ContactToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lblModelInput As Label
    Friend WithEvents lblCalculatedParams As Label
    Friend WithEvents lblStackHeightWindSpeed As Label
    Friend WithEvents lblSurfaceClassification As Label
    Friend WithEvents lblStackHeight As Label
    Friend WithEvents lblExitDiameter As Label
    Friend WithEvents lblExitVelocity As Label
    Friend WithEvents lblVolumeFlowRate As Label
    Friend WithEvents lblBuildingHeight As Label
    Friend WithEvents lblDownwindDistance As Label
    Friend WithEvents lblReceptorHeight As Label
    Friend WithEvents txtBuildingHeight As TextBox
    Friend WithEvents txtStackHeightWindSpeed As TextBox
    Friend WithEvents txtStackHeight As TextBox
    Friend WithEvents txtExitDiameter As TextBox
    Friend WithEvents txtExitVelocity As TextBox
    Friend WithEvents txtVolumeFlowRate As TextBox
    Friend WithEvents comboSurfaceClassification As ComboBox
    Friend WithEvents txtDownwindDistance As TextBox
    Friend WithEvents txtReceptorHeight As TextBox
    Friend WithEvents lblDownwindDistanceSIUnits As Label
    Friend WithEvents lblDownwindDistanceSI As Label
    Friend WithEvents lblReceptorHeightSIUnits As Label
    Friend WithEvents lblReceptorHeightSI As Label
    Friend WithEvents lblStackHeightWindSpeedSIUnits As Label
    Friend WithEvents lblStackHeightWindSpeedSI As Label
    Friend WithEvents lblStackHeightSIUnits As Label
    Friend WithEvents lblStackHeightSI As Label
    Friend WithEvents lblExitDiameterSIUnits As Label
    Friend WithEvents lblExitDiameterSI As Label
    Friend WithEvents lblExitVelocitySIUnits As Label
    Friend WithEvents lblExitVelocitySI As Label
    Friend WithEvents lblVolumeFlowRateSIUnits As Label
    Friend WithEvents lblVolumeFlowRateSI As Label
    Friend WithEvents lblBuildingHeightSIUnits As Label
    Friend WithEvents lblBuildingHeightSI As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents lblBjUnit As Label
    Friend WithEvents lblHxUnit As Label
    Friend WithEvents lblHdUnit As Label
    Friend WithEvents lblHfUpperUnit As Label
    Friend WithEvents lblHfLowerUnit As Label
    Friend WithEvents lblUhuUpperUnit As Label
    Friend WithEvents lblUhuLowerUnit As Label
    Friend WithEvents lblNUpperUnit As Label
    Friend WithEvents lblNLowerUnit As Label
    Friend WithEvents lblZoUpperUnit As Label
    Friend WithEvents lblZoLowerUnit As Label
    Friend WithEvents lblZoUnit As Label
    Friend WithEvents lblFmUnit As Label
    Friend WithEvents lblBjResult As Label
    Friend WithEvents lblHxResult As Label
    Friend WithEvents lblHdResult As Label
    Friend WithEvents lblHfUpperResult As Label
    Friend WithEvents lblHfLowerResult As Label
    Friend WithEvents lblUhuUpperResult As Label
    Friend WithEvents lblUhuLowerResult As Label
    Friend WithEvents lblNUpperResult As Label
    Friend WithEvents lblNLowerResult As Label
    Friend WithEvents lblZoUpperResult As Label
    Friend WithEvents lblZoLowerResult As Label
    Friend WithEvents lblZoResult As Label
    Friend WithEvents lblFmResult As Label
    Friend WithEvents lblBj As Label
    Friend WithEvents lblHd As Label
    Friend WithEvents lblHfUpper As Label
    Friend WithEvents lblHfLower As Label
    Friend WithEvents lblUhuUpper As Label
    Friend WithEvents lblUhuLower As Label
    Friend WithEvents lblNUpper As Label
    Friend WithEvents lblNLower As Label
    Friend WithEvents lblZoUpper As Label
    Friend WithEvents lblZoLower As Label
    Friend WithEvents lblZo As Label
    Friend WithEvents lblFm As Label
    Friend WithEvents lblHx As Label
    Friend WithEvents lblHrUpperUnit As Label
    Friend WithEvents lblSyUpperUNit As Label
    Friend WithEvents lblSyLowerUnit As Label
    Friend WithEvents lblSoUnit As Label
    Friend WithEvents lblIzUpperUnit As Label
    Friend WithEvents lblIzLowerUnit As Label
    Friend WithEvents lblIyUpperUNit As Label
    Friend WithEvents lblIyLowerUnit As Label
    Friend WithEvents lblIxUpperUNit As Label
    Friend WithEvents lblIxLowerUnit As Label
    Friend WithEvents lblZUpperUnit As Label
    Friend WithEvents lblZLowerUnit As Label
    Friend WithEvents lblHrLowerUnit As Label
    Friend WithEvents lblHrUpperResult As Label
    Friend WithEvents lblSyUpperResult As Label
    Friend WithEvents lblSyLowerResult As Label
    Friend WithEvents lblSoResult As Label
    Friend WithEvents lblIzUpperResult As Label
    Friend WithEvents lblIzLowerResult As Label
    Friend WithEvents lblIyUpperResult As Label
    Friend WithEvents lblIyLowerResult As Label
    Friend WithEvents lblIxUpperResult As Label
    Friend WithEvents lblIxLowerResult As Label
    Friend WithEvents lblZetaUpperResult As Label
    Friend WithEvents lblZetaLowerResult As Label
    Friend WithEvents lblHrLowerResult As Label
    Friend WithEvents lblHrUpper As Label
    Friend WithEvents lblSyUpper As Label
    Friend WithEvents lblSyLower As Label
    Friend WithEvents lblSo As Label
    Friend WithEvents lblIzUpper As Label
    Friend WithEvents lblIzLower As Label
    Friend WithEvents LblIyUpper As Label
    Friend WithEvents lblIyLower As Label
    Friend WithEvents lblIxUpper As Label
    Friend WithEvents lblIxLower As Label
    Friend WithEvents lblZetaUpper As Label
    Friend WithEvents lblZetaLower As Label
    Friend WithEvents lblHrLower As Label
    Friend WithEvents lblSzUpperUNit As Label
    Friend WithEvents lblSzLowerUnit As Label
    Friend WithEvents lblSzUpperResult As Label
    Friend WithEvents lblSzLowerResult As Label
    Friend WithEvents lblSzUpper As Label
    Friend WithEvents lblSzLower As Label
    Friend WithEvents lblDilutionRatioResult As Label
    Friend WithEvents lblDilution As Label
    Friend WithEvents lblCmUnit As Label
    Friend WithEvents lblCmResult As Label
    Friend WithEvents lblCm As Label
    Friend WithEvents btnCalculate As Button
    Friend WithEvents pbEvrebex As PictureBox
    Friend WithEvents btnResetCalc As Button
    Friend WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As PowerPacks.LineShape
    Friend WithEvents LineShape1 As PowerPacks.LineShape
End Class
