<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRLCcalc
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRLCcalc))
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDonate = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.tmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.pnlTitle = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.pageReactance = New System.Windows.Forms.TabPage
        Me.pnlX_FC = New System.Windows.Forms.Panel
        Me.grpX_FC = New System.Windows.Forms.GroupBox
        Me.txtX_FC = New System.Windows.Forms.TextBox
        Me.cboX_FC_Units = New System.Windows.Forms.ComboBox
        Me.pnlX_FL = New System.Windows.Forms.Panel
        Me.grpX_FL = New System.Windows.Forms.GroupBox
        Me.txtX_FL = New System.Windows.Forms.TextBox
        Me.cboX_FL_Units = New System.Windows.Forms.ComboBox
        Me.btnCalculateInductiveReactance = New System.Windows.Forms.Button
        Me.pnlInductiveReactance = New System.Windows.Forms.Panel
        Me.grpInductiveReactance = New System.Windows.Forms.GroupBox
        Me.lblInductiveReactance = New System.Windows.Forms.Label
        Me.btnCalculateCapacitiveReactance = New System.Windows.Forms.Button
        Me.pnlCapacitiveReactance = New System.Windows.Forms.Panel
        Me.grpCapacitiveReactance = New System.Windows.Forms.GroupBox
        Me.lblCapacitiveReactance = New System.Windows.Forms.Label
        Me.pnlX_C = New System.Windows.Forms.Panel
        Me.grpX_C = New System.Windows.Forms.GroupBox
        Me.txtX_C = New System.Windows.Forms.TextBox
        Me.cboX_C_Units = New System.Windows.Forms.ComboBox
        Me.pnlX_L = New System.Windows.Forms.Panel
        Me.grpX_L = New System.Windows.Forms.GroupBox
        Me.txtX_L = New System.Windows.Forms.TextBox
        Me.cboX_L_Units = New System.Windows.Forms.ComboBox
        Me.pageImpedance = New System.Windows.Forms.TabPage
        Me.pnlZ_F = New System.Windows.Forms.Panel
        Me.grpZ_F = New System.Windows.Forms.GroupBox
        Me.txtZ_F = New System.Windows.Forms.TextBox
        Me.cboZ_F_Units = New System.Windows.Forms.ComboBox
        Me.btnCalculateImpedance = New System.Windows.Forms.Button
        Me.pnlZ = New System.Windows.Forms.Panel
        Me.grpA = New System.Windows.Forms.GroupBox
        Me.lblAdmittanceAngle = New System.Windows.Forms.Label
        Me.lblAdmittance = New System.Windows.Forms.Label
        Me.grpZ = New System.Windows.Forms.GroupBox
        Me.lblImpedanceAngle = New System.Windows.Forms.Label
        Me.lblImpedance = New System.Windows.Forms.Label
        Me.btnSeriesImpedance = New System.Windows.Forms.Button
        Me.btnParallelImpedance = New System.Windows.Forms.Button
        Me.pnlZ_R = New System.Windows.Forms.Panel
        Me.grpZ_R = New System.Windows.Forms.GroupBox
        Me.txtZ_R = New System.Windows.Forms.TextBox
        Me.cboZ_R_Units = New System.Windows.Forms.ComboBox
        Me.pnlZ_C = New System.Windows.Forms.Panel
        Me.grpZ_C = New System.Windows.Forms.GroupBox
        Me.txtZ_C = New System.Windows.Forms.TextBox
        Me.cboZ_C_Units = New System.Windows.Forms.ComboBox
        Me.pnlZ_L = New System.Windows.Forms.Panel
        Me.grpZ_L = New System.Windows.Forms.GroupBox
        Me.txtZ_L = New System.Windows.Forms.TextBox
        Me.cboZ_L_Units = New System.Windows.Forms.ComboBox
        Me.pageResonantFrequency = New System.Windows.Forms.TabPage
        Me.btnCalulateResonance = New System.Windows.Forms.Button
        Me.pnlResonantFrequency = New System.Windows.Forms.Panel
        Me.grpQ = New System.Windows.Forms.GroupBox
        Me.lblQ = New System.Windows.Forms.Label
        Me.grpResonantFrequency = New System.Windows.Forms.GroupBox
        Me.lblResonantFrequency = New System.Windows.Forms.Label
        Me.btnSeriesResonance = New System.Windows.Forms.Button
        Me.btnParallelResonance = New System.Windows.Forms.Button
        Me.pnlRF_R = New System.Windows.Forms.Panel
        Me.grpRF_R = New System.Windows.Forms.GroupBox
        Me.txtRF_R = New System.Windows.Forms.TextBox
        Me.cboRF_R_Units = New System.Windows.Forms.ComboBox
        Me.pnlRF_C = New System.Windows.Forms.Panel
        Me.grpRF_C = New System.Windows.Forms.GroupBox
        Me.txtRF_C = New System.Windows.Forms.TextBox
        Me.cboRF_C_Units = New System.Windows.Forms.ComboBox
        Me.pnlRF_L = New System.Windows.Forms.Panel
        Me.grpRF_L = New System.Windows.Forms.GroupBox
        Me.txtRF_L = New System.Windows.Forms.TextBox
        Me.cboRF_L_Units = New System.Windows.Forms.ComboBox
        Me.pageTimeConstant = New System.Windows.Forms.TabPage
        Me.btnCalculateTimeConstant = New System.Windows.Forms.Button
        Me.pnlTimeConstant = New System.Windows.Forms.Panel
        Me.grpTimeConstant = New System.Windows.Forms.GroupBox
        Me.lblTimeConstantUnits = New System.Windows.Forms.Label
        Me.lblTimeConstant = New System.Windows.Forms.Label
        Me.btnTimeConstantRC = New System.Windows.Forms.Button
        Me.btnTimeConstantRL = New System.Windows.Forms.Button
        Me.pnlTC_R = New System.Windows.Forms.Panel
        Me.grpTC_R = New System.Windows.Forms.GroupBox
        Me.txtTC_R = New System.Windows.Forms.TextBox
        Me.cboTC_R_Units = New System.Windows.Forms.ComboBox
        Me.pnlTC_C = New System.Windows.Forms.Panel
        Me.grpTC_C = New System.Windows.Forms.GroupBox
        Me.txtTC_C = New System.Windows.Forms.TextBox
        Me.cboTC_C_Units = New System.Windows.Forms.ComboBox
        Me.pnlTC_L = New System.Windows.Forms.Panel
        Me.grpTC_L = New System.Windows.Forms.GroupBox
        Me.txtTC_L = New System.Windows.Forms.TextBox
        Me.cboTC_L_Units = New System.Windows.Forms.ComboBox
        Me.mnuMain.SuspendLayout()
        Me.pnlTitle.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.pageReactance.SuspendLayout()
        Me.pnlX_FC.SuspendLayout()
        Me.grpX_FC.SuspendLayout()
        Me.pnlX_FL.SuspendLayout()
        Me.grpX_FL.SuspendLayout()
        Me.pnlInductiveReactance.SuspendLayout()
        Me.grpInductiveReactance.SuspendLayout()
        Me.pnlCapacitiveReactance.SuspendLayout()
        Me.grpCapacitiveReactance.SuspendLayout()
        Me.pnlX_C.SuspendLayout()
        Me.grpX_C.SuspendLayout()
        Me.pnlX_L.SuspendLayout()
        Me.grpX_L.SuspendLayout()
        Me.pageImpedance.SuspendLayout()
        Me.pnlZ_F.SuspendLayout()
        Me.grpZ_F.SuspendLayout()
        Me.pnlZ.SuspendLayout()
        Me.grpA.SuspendLayout()
        Me.grpZ.SuspendLayout()
        Me.pnlZ_R.SuspendLayout()
        Me.grpZ_R.SuspendLayout()
        Me.pnlZ_C.SuspendLayout()
        Me.grpZ_C.SuspendLayout()
        Me.pnlZ_L.SuspendLayout()
        Me.grpZ_L.SuspendLayout()
        Me.pageResonantFrequency.SuspendLayout()
        Me.pnlResonantFrequency.SuspendLayout()
        Me.grpQ.SuspendLayout()
        Me.grpResonantFrequency.SuspendLayout()
        Me.pnlRF_R.SuspendLayout()
        Me.grpRF_R.SuspendLayout()
        Me.pnlRF_C.SuspendLayout()
        Me.grpRF_C.SuspendLayout()
        Me.pnlRF_L.SuspendLayout()
        Me.grpRF_L.SuspendLayout()
        Me.pageTimeConstant.SuspendLayout()
        Me.pnlTimeConstant.SuspendLayout()
        Me.grpTimeConstant.SuspendLayout()
        Me.pnlTC_R.SuspendLayout()
        Me.grpTC_R.SuspendLayout()
        Me.pnlTC_C.SuspendLayout()
        Me.grpTC_C.SuspendLayout()
        Me.pnlTC_L.SuspendLayout()
        Me.grpTC_L.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileMenu, Me.mnuHelpMenu})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Padding = New System.Windows.Forms.Padding(9, 2, 0, 2)
        Me.mnuMain.Size = New System.Drawing.Size(614, 24)
        Me.mnuMain.TabIndex = 0
        Me.mnuMain.Text = "MenuStrip1"
        '
        'mnuFileMenu
        '
        Me.mnuFileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExit})
        Me.mnuFileMenu.Name = "mnuFileMenu"
        Me.mnuFileMenu.Size = New System.Drawing.Size(37, 20)
        Me.mnuFileMenu.Text = "File"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(133, 22)
        Me.mnuExit.Text = "Exit"
        '
        'mnuHelpMenu
        '
        Me.mnuHelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp, Me.ToolStripSeparator1, Me.mnuDonate, Me.ToolStripSeparator2, Me.mnuAbout})
        Me.mnuHelpMenu.Name = "mnuHelpMenu"
        Me.mnuHelpMenu.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelpMenu.Text = "Help"
        '
        'mnuHelp
        '
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.mnuHelp.Size = New System.Drawing.Size(154, 22)
        Me.mnuHelp.Text = "Help"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(151, 6)
        '
        'mnuDonate
        '
        Me.mnuDonate.Name = "mnuDonate"
        Me.mnuDonate.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuDonate.Size = New System.Drawing.Size(154, 22)
        Me.mnuDonate.Text = "Donate"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(151, 6)
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuAbout.Size = New System.Drawing.Size(154, 22)
        Me.mnuAbout.Text = "About"
        '
        'tmrMain
        '
        Me.tmrMain.Enabled = True
        '
        'pnlTitle
        '
        Me.pnlTitle.BackColor = System.Drawing.Color.CornflowerBlue
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Location = New System.Drawing.Point(12, 41)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(588, 62)
        Me.pnlTitle.TabIndex = 7
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblTitle.Location = New System.Drawing.Point(19, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(546, 50)
        Me.lblTitle.TabIndex = 8
        Me.lblTitle.Text = "R-L-C Calculator"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.pageReactance)
        Me.tabMain.Controls.Add(Me.pageImpedance)
        Me.tabMain.Controls.Add(Me.pageResonantFrequency)
        Me.tabMain.Controls.Add(Me.pageTimeConstant)
        Me.tabMain.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMain.Location = New System.Drawing.Point(12, 109)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(588, 443)
        Me.tabMain.TabIndex = 13
        '
        'pageReactance
        '
        Me.pageReactance.BackColor = System.Drawing.Color.Gainsboro
        Me.pageReactance.Controls.Add(Me.pnlX_FC)
        Me.pageReactance.Controls.Add(Me.pnlX_FL)
        Me.pageReactance.Controls.Add(Me.btnCalculateInductiveReactance)
        Me.pageReactance.Controls.Add(Me.pnlInductiveReactance)
        Me.pageReactance.Controls.Add(Me.btnCalculateCapacitiveReactance)
        Me.pageReactance.Controls.Add(Me.pnlCapacitiveReactance)
        Me.pageReactance.Controls.Add(Me.pnlX_C)
        Me.pageReactance.Controls.Add(Me.pnlX_L)
        Me.pageReactance.Location = New System.Drawing.Point(4, 28)
        Me.pageReactance.Name = "pageReactance"
        Me.pageReactance.Size = New System.Drawing.Size(580, 411)
        Me.pageReactance.TabIndex = 3
        Me.pageReactance.Text = "Reactance"
        '
        'pnlX_FC
        '
        Me.pnlX_FC.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.pnlX_FC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlX_FC.Controls.Add(Me.grpX_FC)
        Me.pnlX_FC.Location = New System.Drawing.Point(295, 15)
        Me.pnlX_FC.Name = "pnlX_FC"
        Me.pnlX_FC.Size = New System.Drawing.Size(270, 83)
        Me.pnlX_FC.TabIndex = 47
        '
        'grpX_FC
        '
        Me.grpX_FC.Controls.Add(Me.txtX_FC)
        Me.grpX_FC.Controls.Add(Me.cboX_FC_Units)
        Me.grpX_FC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpX_FC.Location = New System.Drawing.Point(12, 6)
        Me.grpX_FC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpX_FC.Name = "grpX_FC"
        Me.grpX_FC.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpX_FC.Size = New System.Drawing.Size(240, 63)
        Me.grpX_FC.TabIndex = 4
        Me.grpX_FC.TabStop = False
        Me.grpX_FC.Text = "Frequency (Capacitor)"
        '
        'txtX_FC
        '
        Me.txtX_FC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX_FC.Location = New System.Drawing.Point(16, 24)
        Me.txtX_FC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtX_FC.Name = "txtX_FC"
        Me.txtX_FC.Size = New System.Drawing.Size(106, 26)
        Me.txtX_FC.TabIndex = 3
        '
        'cboX_FC_Units
        '
        Me.cboX_FC_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboX_FC_Units.FormattingEnabled = True
        Me.cboX_FC_Units.Items.AddRange(New Object() {"Hz", "kHz", "MHz", "GHz"})
        Me.cboX_FC_Units.Location = New System.Drawing.Point(129, 24)
        Me.cboX_FC_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboX_FC_Units.Name = "cboX_FC_Units"
        Me.cboX_FC_Units.Size = New System.Drawing.Size(96, 27)
        Me.cboX_FC_Units.TabIndex = 4
        '
        'pnlX_FL
        '
        Me.pnlX_FL.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.pnlX_FL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlX_FL.Controls.Add(Me.grpX_FL)
        Me.pnlX_FL.Location = New System.Drawing.Point(15, 15)
        Me.pnlX_FL.Name = "pnlX_FL"
        Me.pnlX_FL.Size = New System.Drawing.Size(270, 83)
        Me.pnlX_FL.TabIndex = 46
        '
        'grpX_FL
        '
        Me.grpX_FL.Controls.Add(Me.txtX_FL)
        Me.grpX_FL.Controls.Add(Me.cboX_FL_Units)
        Me.grpX_FL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpX_FL.Location = New System.Drawing.Point(12, 6)
        Me.grpX_FL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpX_FL.Name = "grpX_FL"
        Me.grpX_FL.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpX_FL.Size = New System.Drawing.Size(240, 63)
        Me.grpX_FL.TabIndex = 4
        Me.grpX_FL.TabStop = False
        Me.grpX_FL.Text = "Frequency (Inductor)"
        '
        'txtX_FL
        '
        Me.txtX_FL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX_FL.Location = New System.Drawing.Point(16, 24)
        Me.txtX_FL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtX_FL.Name = "txtX_FL"
        Me.txtX_FL.Size = New System.Drawing.Size(106, 26)
        Me.txtX_FL.TabIndex = 3
        '
        'cboX_FL_Units
        '
        Me.cboX_FL_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboX_FL_Units.FormattingEnabled = True
        Me.cboX_FL_Units.Items.AddRange(New Object() {"Hz", "kHz", "MHz", "GHz"})
        Me.cboX_FL_Units.Location = New System.Drawing.Point(129, 24)
        Me.cboX_FL_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboX_FL_Units.Name = "cboX_FL_Units"
        Me.cboX_FL_Units.Size = New System.Drawing.Size(96, 27)
        Me.cboX_FL_Units.TabIndex = 4
        '
        'btnCalculateInductiveReactance
        '
        Me.btnCalculateInductiveReactance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculateInductiveReactance.Location = New System.Drawing.Point(15, 193)
        Me.btnCalculateInductiveReactance.Name = "btnCalculateInductiveReactance"
        Me.btnCalculateInductiveReactance.Size = New System.Drawing.Size(270, 29)
        Me.btnCalculateInductiveReactance.TabIndex = 45
        Me.btnCalculateInductiveReactance.Text = "Calculate Inductive Reactance"
        Me.btnCalculateInductiveReactance.UseVisualStyleBackColor = True
        '
        'pnlInductiveReactance
        '
        Me.pnlInductiveReactance.BackColor = System.Drawing.Color.LightGreen
        Me.pnlInductiveReactance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInductiveReactance.Controls.Add(Me.grpInductiveReactance)
        Me.pnlInductiveReactance.Location = New System.Drawing.Point(15, 228)
        Me.pnlInductiveReactance.Name = "pnlInductiveReactance"
        Me.pnlInductiveReactance.Size = New System.Drawing.Size(270, 83)
        Me.pnlInductiveReactance.TabIndex = 44
        '
        'grpInductiveReactance
        '
        Me.grpInductiveReactance.Controls.Add(Me.lblInductiveReactance)
        Me.grpInductiveReactance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpInductiveReactance.Location = New System.Drawing.Point(15, 4)
        Me.grpInductiveReactance.Name = "grpInductiveReactance"
        Me.grpInductiveReactance.Size = New System.Drawing.Size(240, 63)
        Me.grpInductiveReactance.TabIndex = 3
        Me.grpInductiveReactance.TabStop = False
        Me.grpInductiveReactance.Text = "Inductive Reactance"
        '
        'lblInductiveReactance
        '
        Me.lblInductiveReactance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblInductiveReactance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInductiveReactance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInductiveReactance.Location = New System.Drawing.Point(16, 24)
        Me.lblInductiveReactance.Name = "lblInductiveReactance"
        Me.lblInductiveReactance.Size = New System.Drawing.Size(209, 26)
        Me.lblInductiveReactance.TabIndex = 0
        Me.lblInductiveReactance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCalculateCapacitiveReactance
        '
        Me.btnCalculateCapacitiveReactance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculateCapacitiveReactance.Location = New System.Drawing.Point(295, 193)
        Me.btnCalculateCapacitiveReactance.Name = "btnCalculateCapacitiveReactance"
        Me.btnCalculateCapacitiveReactance.Size = New System.Drawing.Size(270, 29)
        Me.btnCalculateCapacitiveReactance.TabIndex = 40
        Me.btnCalculateCapacitiveReactance.Text = "Calculate Capacitive Reactance"
        Me.btnCalculateCapacitiveReactance.UseVisualStyleBackColor = True
        '
        'pnlCapacitiveReactance
        '
        Me.pnlCapacitiveReactance.BackColor = System.Drawing.Color.LightGreen
        Me.pnlCapacitiveReactance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCapacitiveReactance.Controls.Add(Me.grpCapacitiveReactance)
        Me.pnlCapacitiveReactance.Location = New System.Drawing.Point(295, 228)
        Me.pnlCapacitiveReactance.Name = "pnlCapacitiveReactance"
        Me.pnlCapacitiveReactance.Size = New System.Drawing.Size(270, 83)
        Me.pnlCapacitiveReactance.TabIndex = 43
        '
        'grpCapacitiveReactance
        '
        Me.grpCapacitiveReactance.Controls.Add(Me.lblCapacitiveReactance)
        Me.grpCapacitiveReactance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCapacitiveReactance.Location = New System.Drawing.Point(15, 4)
        Me.grpCapacitiveReactance.Name = "grpCapacitiveReactance"
        Me.grpCapacitiveReactance.Size = New System.Drawing.Size(240, 63)
        Me.grpCapacitiveReactance.TabIndex = 2
        Me.grpCapacitiveReactance.TabStop = False
        Me.grpCapacitiveReactance.Text = "Capacitive Reactance"
        '
        'lblCapacitiveReactance
        '
        Me.lblCapacitiveReactance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCapacitiveReactance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCapacitiveReactance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapacitiveReactance.Location = New System.Drawing.Point(16, 24)
        Me.lblCapacitiveReactance.Name = "lblCapacitiveReactance"
        Me.lblCapacitiveReactance.Size = New System.Drawing.Size(211, 26)
        Me.lblCapacitiveReactance.TabIndex = 0
        Me.lblCapacitiveReactance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlX_C
        '
        Me.pnlX_C.BackColor = System.Drawing.Color.Thistle
        Me.pnlX_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlX_C.Controls.Add(Me.grpX_C)
        Me.pnlX_C.Location = New System.Drawing.Point(295, 104)
        Me.pnlX_C.Name = "pnlX_C"
        Me.pnlX_C.Size = New System.Drawing.Size(270, 83)
        Me.pnlX_C.TabIndex = 42
        '
        'grpX_C
        '
        Me.grpX_C.Controls.Add(Me.txtX_C)
        Me.grpX_C.Controls.Add(Me.cboX_C_Units)
        Me.grpX_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpX_C.Location = New System.Drawing.Point(12, 4)
        Me.grpX_C.Name = "grpX_C"
        Me.grpX_C.Size = New System.Drawing.Size(240, 63)
        Me.grpX_C.TabIndex = 14
        Me.grpX_C.TabStop = False
        Me.grpX_C.Text = "Capacitance"
        '
        'txtX_C
        '
        Me.txtX_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX_C.Location = New System.Drawing.Point(16, 24)
        Me.txtX_C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtX_C.Name = "txtX_C"
        Me.txtX_C.Size = New System.Drawing.Size(146, 26)
        Me.txtX_C.TabIndex = 5
        '
        'cboX_C_Units
        '
        Me.cboX_C_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboX_C_Units.FormattingEnabled = True
        Me.cboX_C_Units.Items.AddRange(New Object() {"F", "uF", "pF"})
        Me.cboX_C_Units.Location = New System.Drawing.Point(171, 24)
        Me.cboX_C_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboX_C_Units.Name = "cboX_C_Units"
        Me.cboX_C_Units.Size = New System.Drawing.Size(54, 27)
        Me.cboX_C_Units.TabIndex = 6
        '
        'pnlX_L
        '
        Me.pnlX_L.BackColor = System.Drawing.Color.PowderBlue
        Me.pnlX_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlX_L.Controls.Add(Me.grpX_L)
        Me.pnlX_L.Location = New System.Drawing.Point(15, 104)
        Me.pnlX_L.Name = "pnlX_L"
        Me.pnlX_L.Size = New System.Drawing.Size(270, 83)
        Me.pnlX_L.TabIndex = 41
        '
        'grpX_L
        '
        Me.grpX_L.Controls.Add(Me.txtX_L)
        Me.grpX_L.Controls.Add(Me.cboX_L_Units)
        Me.grpX_L.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpX_L.Location = New System.Drawing.Point(15, 4)
        Me.grpX_L.Name = "grpX_L"
        Me.grpX_L.Size = New System.Drawing.Size(240, 63)
        Me.grpX_L.TabIndex = 10
        Me.grpX_L.TabStop = False
        Me.grpX_L.Text = "Inductance"
        '
        'txtX_L
        '
        Me.txtX_L.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX_L.Location = New System.Drawing.Point(16, 24)
        Me.txtX_L.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtX_L.Name = "txtX_L"
        Me.txtX_L.Size = New System.Drawing.Size(146, 26)
        Me.txtX_L.TabIndex = 7
        '
        'cboX_L_Units
        '
        Me.cboX_L_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboX_L_Units.FormattingEnabled = True
        Me.cboX_L_Units.Items.AddRange(New Object() {"H", "mH", "uH"})
        Me.cboX_L_Units.Location = New System.Drawing.Point(171, 24)
        Me.cboX_L_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboX_L_Units.Name = "cboX_L_Units"
        Me.cboX_L_Units.Size = New System.Drawing.Size(54, 27)
        Me.cboX_L_Units.TabIndex = 8
        '
        'pageImpedance
        '
        Me.pageImpedance.BackColor = System.Drawing.Color.Gainsboro
        Me.pageImpedance.Controls.Add(Me.pnlZ_F)
        Me.pageImpedance.Controls.Add(Me.btnCalculateImpedance)
        Me.pageImpedance.Controls.Add(Me.pnlZ)
        Me.pageImpedance.Controls.Add(Me.btnSeriesImpedance)
        Me.pageImpedance.Controls.Add(Me.btnParallelImpedance)
        Me.pageImpedance.Controls.Add(Me.pnlZ_R)
        Me.pageImpedance.Controls.Add(Me.pnlZ_C)
        Me.pageImpedance.Controls.Add(Me.pnlZ_L)
        Me.pageImpedance.Location = New System.Drawing.Point(4, 28)
        Me.pageImpedance.Name = "pageImpedance"
        Me.pageImpedance.Padding = New System.Windows.Forms.Padding(3)
        Me.pageImpedance.Size = New System.Drawing.Size(580, 411)
        Me.pageImpedance.TabIndex = 0
        Me.pageImpedance.Text = " Impedance "
        '
        'pnlZ_F
        '
        Me.pnlZ_F.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.pnlZ_F.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlZ_F.Controls.Add(Me.grpZ_F)
        Me.pnlZ_F.Location = New System.Drawing.Point(295, 50)
        Me.pnlZ_F.Name = "pnlZ_F"
        Me.pnlZ_F.Size = New System.Drawing.Size(270, 83)
        Me.pnlZ_F.TabIndex = 40
        '
        'grpZ_F
        '
        Me.grpZ_F.Controls.Add(Me.txtZ_F)
        Me.grpZ_F.Controls.Add(Me.cboZ_F_Units)
        Me.grpZ_F.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpZ_F.Location = New System.Drawing.Point(12, 6)
        Me.grpZ_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpZ_F.Name = "grpZ_F"
        Me.grpZ_F.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpZ_F.Size = New System.Drawing.Size(240, 63)
        Me.grpZ_F.TabIndex = 4
        Me.grpZ_F.TabStop = False
        Me.grpZ_F.Text = "Frequency"
        '
        'txtZ_F
        '
        Me.txtZ_F.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ_F.Location = New System.Drawing.Point(16, 24)
        Me.txtZ_F.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ_F.Name = "txtZ_F"
        Me.txtZ_F.Size = New System.Drawing.Size(106, 26)
        Me.txtZ_F.TabIndex = 3
        '
        'cboZ_F_Units
        '
        Me.cboZ_F_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZ_F_Units.FormattingEnabled = True
        Me.cboZ_F_Units.Items.AddRange(New Object() {"Hz", "kHz", "MHz", "GHz"})
        Me.cboZ_F_Units.Location = New System.Drawing.Point(129, 24)
        Me.cboZ_F_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboZ_F_Units.Name = "cboZ_F_Units"
        Me.cboZ_F_Units.Size = New System.Drawing.Size(96, 27)
        Me.cboZ_F_Units.TabIndex = 4
        '
        'btnCalculateImpedance
        '
        Me.btnCalculateImpedance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculateImpedance.Location = New System.Drawing.Point(15, 228)
        Me.btnCalculateImpedance.Name = "btnCalculateImpedance"
        Me.btnCalculateImpedance.Size = New System.Drawing.Size(550, 29)
        Me.btnCalculateImpedance.TabIndex = 35
        Me.btnCalculateImpedance.Text = "Calculate"
        Me.btnCalculateImpedance.UseVisualStyleBackColor = True
        '
        'pnlZ
        '
        Me.pnlZ.BackColor = System.Drawing.Color.LightGreen
        Me.pnlZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlZ.Controls.Add(Me.grpA)
        Me.pnlZ.Controls.Add(Me.grpZ)
        Me.pnlZ.Location = New System.Drawing.Point(15, 263)
        Me.pnlZ.Name = "pnlZ"
        Me.pnlZ.Size = New System.Drawing.Size(550, 129)
        Me.pnlZ.TabIndex = 39
        '
        'grpA
        '
        Me.grpA.Controls.Add(Me.lblAdmittanceAngle)
        Me.grpA.Controls.Add(Me.lblAdmittance)
        Me.grpA.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpA.Location = New System.Drawing.Point(279, 6)
        Me.grpA.Name = "grpA"
        Me.grpA.Size = New System.Drawing.Size(253, 102)
        Me.grpA.TabIndex = 3
        Me.grpA.TabStop = False
        Me.grpA.Text = "Admittance"
        '
        'lblAdmittanceAngle
        '
        Me.lblAdmittanceAngle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdmittanceAngle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdmittanceAngle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmittanceAngle.Location = New System.Drawing.Point(16, 62)
        Me.lblAdmittanceAngle.Name = "lblAdmittanceAngle"
        Me.lblAdmittanceAngle.Size = New System.Drawing.Size(222, 26)
        Me.lblAdmittanceAngle.TabIndex = 1
        Me.lblAdmittanceAngle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdmittance
        '
        Me.lblAdmittance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblAdmittance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAdmittance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdmittance.Location = New System.Drawing.Point(16, 26)
        Me.lblAdmittance.Name = "lblAdmittance"
        Me.lblAdmittance.Size = New System.Drawing.Size(222, 26)
        Me.lblAdmittance.TabIndex = 0
        Me.lblAdmittance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpZ
        '
        Me.grpZ.Controls.Add(Me.lblImpedanceAngle)
        Me.grpZ.Controls.Add(Me.lblImpedance)
        Me.grpZ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpZ.Location = New System.Drawing.Point(16, 6)
        Me.grpZ.Name = "grpZ"
        Me.grpZ.Size = New System.Drawing.Size(253, 102)
        Me.grpZ.TabIndex = 2
        Me.grpZ.TabStop = False
        Me.grpZ.Text = "Impedance"
        '
        'lblImpedanceAngle
        '
        Me.lblImpedanceAngle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblImpedanceAngle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImpedanceAngle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpedanceAngle.Location = New System.Drawing.Point(16, 62)
        Me.lblImpedanceAngle.Name = "lblImpedanceAngle"
        Me.lblImpedanceAngle.Size = New System.Drawing.Size(223, 26)
        Me.lblImpedanceAngle.TabIndex = 1
        Me.lblImpedanceAngle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblImpedance
        '
        Me.lblImpedance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblImpedance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblImpedance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpedance.Location = New System.Drawing.Point(16, 26)
        Me.lblImpedance.Name = "lblImpedance"
        Me.lblImpedance.Size = New System.Drawing.Size(223, 26)
        Me.lblImpedance.TabIndex = 0
        Me.lblImpedance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSeriesImpedance
        '
        Me.btnSeriesImpedance.BackColor = System.Drawing.Color.LightGray
        Me.btnSeriesImpedance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeriesImpedance.Location = New System.Drawing.Point(15, 15)
        Me.btnSeriesImpedance.Name = "btnSeriesImpedance"
        Me.btnSeriesImpedance.Size = New System.Drawing.Size(270, 28)
        Me.btnSeriesImpedance.TabIndex = 33
        Me.btnSeriesImpedance.Text = "Series Circuit"
        Me.btnSeriesImpedance.UseVisualStyleBackColor = False
        '
        'btnParallelImpedance
        '
        Me.btnParallelImpedance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParallelImpedance.Location = New System.Drawing.Point(295, 15)
        Me.btnParallelImpedance.Name = "btnParallelImpedance"
        Me.btnParallelImpedance.Size = New System.Drawing.Size(270, 28)
        Me.btnParallelImpedance.TabIndex = 34
        Me.btnParallelImpedance.Text = "Parallel Circuit"
        Me.btnParallelImpedance.UseVisualStyleBackColor = True
        '
        'pnlZ_R
        '
        Me.pnlZ_R.BackColor = System.Drawing.Color.Tan
        Me.pnlZ_R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlZ_R.Controls.Add(Me.grpZ_R)
        Me.pnlZ_R.Location = New System.Drawing.Point(15, 50)
        Me.pnlZ_R.Name = "pnlZ_R"
        Me.pnlZ_R.Size = New System.Drawing.Size(270, 83)
        Me.pnlZ_R.TabIndex = 36
        '
        'grpZ_R
        '
        Me.grpZ_R.Controls.Add(Me.txtZ_R)
        Me.grpZ_R.Controls.Add(Me.cboZ_R_Units)
        Me.grpZ_R.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpZ_R.Location = New System.Drawing.Point(16, 6)
        Me.grpZ_R.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpZ_R.Name = "grpZ_R"
        Me.grpZ_R.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpZ_R.Size = New System.Drawing.Size(240, 63)
        Me.grpZ_R.TabIndex = 1
        Me.grpZ_R.TabStop = False
        Me.grpZ_R.Text = "Resistance"
        '
        'txtZ_R
        '
        Me.txtZ_R.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ_R.Location = New System.Drawing.Point(16, 24)
        Me.txtZ_R.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ_R.Name = "txtZ_R"
        Me.txtZ_R.Size = New System.Drawing.Size(106, 26)
        Me.txtZ_R.TabIndex = 3
        '
        'cboZ_R_Units
        '
        Me.cboZ_R_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZ_R_Units.FormattingEnabled = True
        Me.cboZ_R_Units.ItemHeight = 19
        Me.cboZ_R_Units.Items.AddRange(New Object() {"Ohms", "Kilohms", "Megohms"})
        Me.cboZ_R_Units.Location = New System.Drawing.Point(128, 24)
        Me.cboZ_R_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboZ_R_Units.Name = "cboZ_R_Units"
        Me.cboZ_R_Units.Size = New System.Drawing.Size(96, 27)
        Me.cboZ_R_Units.TabIndex = 2
        '
        'pnlZ_C
        '
        Me.pnlZ_C.BackColor = System.Drawing.Color.Thistle
        Me.pnlZ_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlZ_C.Controls.Add(Me.grpZ_C)
        Me.pnlZ_C.Location = New System.Drawing.Point(295, 139)
        Me.pnlZ_C.Name = "pnlZ_C"
        Me.pnlZ_C.Size = New System.Drawing.Size(270, 83)
        Me.pnlZ_C.TabIndex = 38
        '
        'grpZ_C
        '
        Me.grpZ_C.Controls.Add(Me.txtZ_C)
        Me.grpZ_C.Controls.Add(Me.cboZ_C_Units)
        Me.grpZ_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpZ_C.Location = New System.Drawing.Point(12, 4)
        Me.grpZ_C.Name = "grpZ_C"
        Me.grpZ_C.Size = New System.Drawing.Size(240, 63)
        Me.grpZ_C.TabIndex = 14
        Me.grpZ_C.TabStop = False
        Me.grpZ_C.Text = "Capacitance"
        '
        'txtZ_C
        '
        Me.txtZ_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ_C.Location = New System.Drawing.Point(16, 24)
        Me.txtZ_C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ_C.Name = "txtZ_C"
        Me.txtZ_C.Size = New System.Drawing.Size(146, 26)
        Me.txtZ_C.TabIndex = 5
        '
        'cboZ_C_Units
        '
        Me.cboZ_C_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZ_C_Units.FormattingEnabled = True
        Me.cboZ_C_Units.Items.AddRange(New Object() {"F", "uF", "pF"})
        Me.cboZ_C_Units.Location = New System.Drawing.Point(171, 24)
        Me.cboZ_C_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboZ_C_Units.Name = "cboZ_C_Units"
        Me.cboZ_C_Units.Size = New System.Drawing.Size(54, 27)
        Me.cboZ_C_Units.TabIndex = 6
        '
        'pnlZ_L
        '
        Me.pnlZ_L.BackColor = System.Drawing.Color.PowderBlue
        Me.pnlZ_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlZ_L.Controls.Add(Me.grpZ_L)
        Me.pnlZ_L.Location = New System.Drawing.Point(15, 139)
        Me.pnlZ_L.Name = "pnlZ_L"
        Me.pnlZ_L.Size = New System.Drawing.Size(270, 83)
        Me.pnlZ_L.TabIndex = 37
        '
        'grpZ_L
        '
        Me.grpZ_L.Controls.Add(Me.txtZ_L)
        Me.grpZ_L.Controls.Add(Me.cboZ_L_Units)
        Me.grpZ_L.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpZ_L.Location = New System.Drawing.Point(15, 4)
        Me.grpZ_L.Name = "grpZ_L"
        Me.grpZ_L.Size = New System.Drawing.Size(240, 63)
        Me.grpZ_L.TabIndex = 10
        Me.grpZ_L.TabStop = False
        Me.grpZ_L.Text = "Inductance"
        '
        'txtZ_L
        '
        Me.txtZ_L.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZ_L.Location = New System.Drawing.Point(16, 24)
        Me.txtZ_L.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ_L.Name = "txtZ_L"
        Me.txtZ_L.Size = New System.Drawing.Size(146, 26)
        Me.txtZ_L.TabIndex = 7
        '
        'cboZ_L_Units
        '
        Me.cboZ_L_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZ_L_Units.FormattingEnabled = True
        Me.cboZ_L_Units.Items.AddRange(New Object() {"H", "mH", "uH"})
        Me.cboZ_L_Units.Location = New System.Drawing.Point(171, 24)
        Me.cboZ_L_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboZ_L_Units.Name = "cboZ_L_Units"
        Me.cboZ_L_Units.Size = New System.Drawing.Size(54, 27)
        Me.cboZ_L_Units.TabIndex = 8
        '
        'pageResonantFrequency
        '
        Me.pageResonantFrequency.BackColor = System.Drawing.Color.Gainsboro
        Me.pageResonantFrequency.Controls.Add(Me.btnCalulateResonance)
        Me.pageResonantFrequency.Controls.Add(Me.pnlResonantFrequency)
        Me.pageResonantFrequency.Controls.Add(Me.btnSeriesResonance)
        Me.pageResonantFrequency.Controls.Add(Me.btnParallelResonance)
        Me.pageResonantFrequency.Controls.Add(Me.pnlRF_R)
        Me.pageResonantFrequency.Controls.Add(Me.pnlRF_C)
        Me.pageResonantFrequency.Controls.Add(Me.pnlRF_L)
        Me.pageResonantFrequency.Location = New System.Drawing.Point(4, 28)
        Me.pageResonantFrequency.Name = "pageResonantFrequency"
        Me.pageResonantFrequency.Padding = New System.Windows.Forms.Padding(3)
        Me.pageResonantFrequency.Size = New System.Drawing.Size(580, 411)
        Me.pageResonantFrequency.TabIndex = 1
        Me.pageResonantFrequency.Text = " Resonant Frequency & Q "
        '
        'btnCalulateResonance
        '
        Me.btnCalulateResonance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalulateResonance.Location = New System.Drawing.Point(15, 228)
        Me.btnCalulateResonance.Name = "btnCalulateResonance"
        Me.btnCalulateResonance.Size = New System.Drawing.Size(550, 29)
        Me.btnCalulateResonance.TabIndex = 43
        Me.btnCalulateResonance.Text = "Calculate"
        Me.btnCalulateResonance.UseVisualStyleBackColor = True
        '
        'pnlResonantFrequency
        '
        Me.pnlResonantFrequency.BackColor = System.Drawing.Color.LightGreen
        Me.pnlResonantFrequency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlResonantFrequency.Controls.Add(Me.grpQ)
        Me.pnlResonantFrequency.Controls.Add(Me.grpResonantFrequency)
        Me.pnlResonantFrequency.Location = New System.Drawing.Point(15, 263)
        Me.pnlResonantFrequency.Name = "pnlResonantFrequency"
        Me.pnlResonantFrequency.Size = New System.Drawing.Size(550, 84)
        Me.pnlResonantFrequency.TabIndex = 47
        '
        'grpQ
        '
        Me.grpQ.Controls.Add(Me.lblQ)
        Me.grpQ.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpQ.Location = New System.Drawing.Point(279, 6)
        Me.grpQ.Name = "grpQ"
        Me.grpQ.Size = New System.Drawing.Size(253, 63)
        Me.grpQ.TabIndex = 3
        Me.grpQ.TabStop = False
        Me.grpQ.Text = """Q"""
        '
        'lblQ
        '
        Me.lblQ.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQ.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQ.Location = New System.Drawing.Point(16, 26)
        Me.lblQ.Name = "lblQ"
        Me.lblQ.Size = New System.Drawing.Size(222, 26)
        Me.lblQ.TabIndex = 0
        Me.lblQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpResonantFrequency
        '
        Me.grpResonantFrequency.Controls.Add(Me.lblResonantFrequency)
        Me.grpResonantFrequency.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpResonantFrequency.Location = New System.Drawing.Point(16, 6)
        Me.grpResonantFrequency.Name = "grpResonantFrequency"
        Me.grpResonantFrequency.Size = New System.Drawing.Size(253, 63)
        Me.grpResonantFrequency.TabIndex = 2
        Me.grpResonantFrequency.TabStop = False
        Me.grpResonantFrequency.Text = "Resonant Frequency"
        '
        'lblResonantFrequency
        '
        Me.lblResonantFrequency.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResonantFrequency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResonantFrequency.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResonantFrequency.Location = New System.Drawing.Point(16, 26)
        Me.lblResonantFrequency.Name = "lblResonantFrequency"
        Me.lblResonantFrequency.Size = New System.Drawing.Size(223, 26)
        Me.lblResonantFrequency.TabIndex = 0
        Me.lblResonantFrequency.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSeriesResonance
        '
        Me.btnSeriesResonance.BackColor = System.Drawing.Color.LightGray
        Me.btnSeriesResonance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeriesResonance.Location = New System.Drawing.Point(15, 15)
        Me.btnSeriesResonance.Name = "btnSeriesResonance"
        Me.btnSeriesResonance.Size = New System.Drawing.Size(270, 28)
        Me.btnSeriesResonance.TabIndex = 41
        Me.btnSeriesResonance.Text = "Series Circuit"
        Me.btnSeriesResonance.UseVisualStyleBackColor = False
        '
        'btnParallelResonance
        '
        Me.btnParallelResonance.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParallelResonance.Location = New System.Drawing.Point(295, 15)
        Me.btnParallelResonance.Name = "btnParallelResonance"
        Me.btnParallelResonance.Size = New System.Drawing.Size(270, 28)
        Me.btnParallelResonance.TabIndex = 42
        Me.btnParallelResonance.Text = "Parallel Circuit"
        Me.btnParallelResonance.UseVisualStyleBackColor = True
        '
        'pnlRF_R
        '
        Me.pnlRF_R.BackColor = System.Drawing.Color.Tan
        Me.pnlRF_R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRF_R.Controls.Add(Me.grpRF_R)
        Me.pnlRF_R.Location = New System.Drawing.Point(15, 50)
        Me.pnlRF_R.Name = "pnlRF_R"
        Me.pnlRF_R.Size = New System.Drawing.Size(270, 83)
        Me.pnlRF_R.TabIndex = 44
        '
        'grpRF_R
        '
        Me.grpRF_R.Controls.Add(Me.txtRF_R)
        Me.grpRF_R.Controls.Add(Me.cboRF_R_Units)
        Me.grpRF_R.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRF_R.Location = New System.Drawing.Point(16, 6)
        Me.grpRF_R.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpRF_R.Name = "grpRF_R"
        Me.grpRF_R.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpRF_R.Size = New System.Drawing.Size(240, 63)
        Me.grpRF_R.TabIndex = 1
        Me.grpRF_R.TabStop = False
        Me.grpRF_R.Text = "Resistance"
        '
        'txtRF_R
        '
        Me.txtRF_R.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRF_R.Location = New System.Drawing.Point(16, 24)
        Me.txtRF_R.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRF_R.Name = "txtRF_R"
        Me.txtRF_R.Size = New System.Drawing.Size(106, 26)
        Me.txtRF_R.TabIndex = 3
        '
        'cboRF_R_Units
        '
        Me.cboRF_R_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRF_R_Units.FormattingEnabled = True
        Me.cboRF_R_Units.ItemHeight = 19
        Me.cboRF_R_Units.Items.AddRange(New Object() {"Ohms", "Kilohms", "Megohms"})
        Me.cboRF_R_Units.Location = New System.Drawing.Point(128, 24)
        Me.cboRF_R_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboRF_R_Units.Name = "cboRF_R_Units"
        Me.cboRF_R_Units.Size = New System.Drawing.Size(96, 27)
        Me.cboRF_R_Units.TabIndex = 2
        '
        'pnlRF_C
        '
        Me.pnlRF_C.BackColor = System.Drawing.Color.Thistle
        Me.pnlRF_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRF_C.Controls.Add(Me.grpRF_C)
        Me.pnlRF_C.Location = New System.Drawing.Point(295, 139)
        Me.pnlRF_C.Name = "pnlRF_C"
        Me.pnlRF_C.Size = New System.Drawing.Size(270, 83)
        Me.pnlRF_C.TabIndex = 46
        '
        'grpRF_C
        '
        Me.grpRF_C.Controls.Add(Me.txtRF_C)
        Me.grpRF_C.Controls.Add(Me.cboRF_C_Units)
        Me.grpRF_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRF_C.Location = New System.Drawing.Point(12, 4)
        Me.grpRF_C.Name = "grpRF_C"
        Me.grpRF_C.Size = New System.Drawing.Size(240, 63)
        Me.grpRF_C.TabIndex = 14
        Me.grpRF_C.TabStop = False
        Me.grpRF_C.Text = "Capacitance"
        '
        'txtRF_C
        '
        Me.txtRF_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRF_C.Location = New System.Drawing.Point(16, 24)
        Me.txtRF_C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRF_C.Name = "txtRF_C"
        Me.txtRF_C.Size = New System.Drawing.Size(144, 26)
        Me.txtRF_C.TabIndex = 5
        '
        'cboRF_C_Units
        '
        Me.cboRF_C_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRF_C_Units.FormattingEnabled = True
        Me.cboRF_C_Units.Items.AddRange(New Object() {"F", "uF", "pF"})
        Me.cboRF_C_Units.Location = New System.Drawing.Point(171, 24)
        Me.cboRF_C_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboRF_C_Units.Name = "cboRF_C_Units"
        Me.cboRF_C_Units.Size = New System.Drawing.Size(54, 27)
        Me.cboRF_C_Units.TabIndex = 6
        '
        'pnlRF_L
        '
        Me.pnlRF_L.BackColor = System.Drawing.Color.PowderBlue
        Me.pnlRF_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRF_L.Controls.Add(Me.grpRF_L)
        Me.pnlRF_L.Location = New System.Drawing.Point(15, 139)
        Me.pnlRF_L.Name = "pnlRF_L"
        Me.pnlRF_L.Size = New System.Drawing.Size(270, 83)
        Me.pnlRF_L.TabIndex = 45
        '
        'grpRF_L
        '
        Me.grpRF_L.Controls.Add(Me.txtRF_L)
        Me.grpRF_L.Controls.Add(Me.cboRF_L_Units)
        Me.grpRF_L.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRF_L.Location = New System.Drawing.Point(15, 4)
        Me.grpRF_L.Name = "grpRF_L"
        Me.grpRF_L.Size = New System.Drawing.Size(240, 63)
        Me.grpRF_L.TabIndex = 10
        Me.grpRF_L.TabStop = False
        Me.grpRF_L.Text = "Inductance"
        '
        'txtRF_L
        '
        Me.txtRF_L.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRF_L.Location = New System.Drawing.Point(16, 24)
        Me.txtRF_L.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRF_L.Name = "txtRF_L"
        Me.txtRF_L.Size = New System.Drawing.Size(146, 26)
        Me.txtRF_L.TabIndex = 7
        '
        'cboRF_L_Units
        '
        Me.cboRF_L_Units.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboRF_L_Units.FormattingEnabled = True
        Me.cboRF_L_Units.Items.AddRange(New Object() {"H", "mH", "uH"})
        Me.cboRF_L_Units.Location = New System.Drawing.Point(171, 24)
        Me.cboRF_L_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboRF_L_Units.Name = "cboRF_L_Units"
        Me.cboRF_L_Units.Size = New System.Drawing.Size(54, 27)
        Me.cboRF_L_Units.TabIndex = 8
        '
        'pageTimeConstant
        '
        Me.pageTimeConstant.BackColor = System.Drawing.Color.Gainsboro
        Me.pageTimeConstant.Controls.Add(Me.btnCalculateTimeConstant)
        Me.pageTimeConstant.Controls.Add(Me.pnlTimeConstant)
        Me.pageTimeConstant.Controls.Add(Me.btnTimeConstantRC)
        Me.pageTimeConstant.Controls.Add(Me.btnTimeConstantRL)
        Me.pageTimeConstant.Controls.Add(Me.pnlTC_R)
        Me.pageTimeConstant.Controls.Add(Me.pnlTC_C)
        Me.pageTimeConstant.Controls.Add(Me.pnlTC_L)
        Me.pageTimeConstant.Location = New System.Drawing.Point(4, 28)
        Me.pageTimeConstant.Name = "pageTimeConstant"
        Me.pageTimeConstant.Size = New System.Drawing.Size(580, 411)
        Me.pageTimeConstant.TabIndex = 2
        Me.pageTimeConstant.Text = " Time Constant "
        '
        'btnCalculateTimeConstant
        '
        Me.btnCalculateTimeConstant.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculateTimeConstant.Location = New System.Drawing.Point(15, 139)
        Me.btnCalculateTimeConstant.Name = "btnCalculateTimeConstant"
        Me.btnCalculateTimeConstant.Size = New System.Drawing.Size(546, 28)
        Me.btnCalculateTimeConstant.TabIndex = 9
        Me.btnCalculateTimeConstant.Text = "Calculate"
        Me.btnCalculateTimeConstant.UseVisualStyleBackColor = True
        '
        'pnlTimeConstant
        '
        Me.pnlTimeConstant.BackColor = System.Drawing.Color.LightGreen
        Me.pnlTimeConstant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTimeConstant.Controls.Add(Me.grpTimeConstant)
        Me.pnlTimeConstant.Location = New System.Drawing.Point(15, 173)
        Me.pnlTimeConstant.Name = "pnlTimeConstant"
        Me.pnlTimeConstant.Size = New System.Drawing.Size(546, 83)
        Me.pnlTimeConstant.TabIndex = 17
        '
        'grpTimeConstant
        '
        Me.grpTimeConstant.Controls.Add(Me.lblTimeConstantUnits)
        Me.grpTimeConstant.Controls.Add(Me.lblTimeConstant)
        Me.grpTimeConstant.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTimeConstant.Location = New System.Drawing.Point(16, 6)
        Me.grpTimeConstant.Name = "grpTimeConstant"
        Me.grpTimeConstant.Size = New System.Drawing.Size(515, 63)
        Me.grpTimeConstant.TabIndex = 2
        Me.grpTimeConstant.TabStop = False
        Me.grpTimeConstant.Text = "Time Constant"
        '
        'lblTimeConstantUnits
        '
        Me.lblTimeConstantUnits.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTimeConstantUnits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeConstantUnits.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeConstantUnits.Location = New System.Drawing.Point(258, 24)
        Me.lblTimeConstantUnits.Name = "lblTimeConstantUnits"
        Me.lblTimeConstantUnits.Size = New System.Drawing.Size(246, 27)
        Me.lblTimeConstantUnits.TabIndex = 1
        Me.lblTimeConstantUnits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTimeConstant
        '
        Me.lblTimeConstant.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTimeConstant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTimeConstant.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeConstant.Location = New System.Drawing.Point(20, 24)
        Me.lblTimeConstant.Name = "lblTimeConstant"
        Me.lblTimeConstant.Size = New System.Drawing.Size(233, 27)
        Me.lblTimeConstant.TabIndex = 0
        Me.lblTimeConstant.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnTimeConstantRC
        '
        Me.btnTimeConstantRC.BackColor = System.Drawing.Color.LightGray
        Me.btnTimeConstantRC.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimeConstantRC.Location = New System.Drawing.Point(15, 15)
        Me.btnTimeConstantRC.Name = "btnTimeConstantRC"
        Me.btnTimeConstantRC.Size = New System.Drawing.Size(270, 28)
        Me.btnTimeConstantRC.TabIndex = 1
        Me.btnTimeConstantRC.Text = "R - C Circuit"
        Me.btnTimeConstantRC.UseVisualStyleBackColor = False
        '
        'btnTimeConstantRL
        '
        Me.btnTimeConstantRL.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTimeConstantRL.Location = New System.Drawing.Point(291, 15)
        Me.btnTimeConstantRL.Name = "btnTimeConstantRL"
        Me.btnTimeConstantRL.Size = New System.Drawing.Size(270, 28)
        Me.btnTimeConstantRL.TabIndex = 2
        Me.btnTimeConstantRL.Text = "R - L Circuit"
        Me.btnTimeConstantRL.UseVisualStyleBackColor = True
        '
        'pnlTC_R
        '
        Me.pnlTC_R.BackColor = System.Drawing.Color.Tan
        Me.pnlTC_R.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTC_R.Controls.Add(Me.grpTC_R)
        Me.pnlTC_R.Location = New System.Drawing.Point(15, 50)
        Me.pnlTC_R.Name = "pnlTC_R"
        Me.pnlTC_R.Size = New System.Drawing.Size(270, 83)
        Me.pnlTC_R.TabIndex = 12
        '
        'grpTC_R
        '
        Me.grpTC_R.Controls.Add(Me.txtTC_R)
        Me.grpTC_R.Controls.Add(Me.cboTC_R_Units)
        Me.grpTC_R.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTC_R.Location = New System.Drawing.Point(16, 6)
        Me.grpTC_R.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpTC_R.Name = "grpTC_R"
        Me.grpTC_R.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grpTC_R.Size = New System.Drawing.Size(240, 63)
        Me.grpTC_R.TabIndex = 1
        Me.grpTC_R.TabStop = False
        Me.grpTC_R.Text = "Resistance"
        '
        'txtTC_R
        '
        Me.txtTC_R.Location = New System.Drawing.Point(20, 24)
        Me.txtTC_R.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTC_R.Name = "txtTC_R"
        Me.txtTC_R.Size = New System.Drawing.Size(95, 26)
        Me.txtTC_R.TabIndex = 3
        '
        'cboTC_R_Units
        '
        Me.cboTC_R_Units.FormattingEnabled = True
        Me.cboTC_R_Units.ItemHeight = 18
        Me.cboTC_R_Units.Items.AddRange(New Object() {"Ohms", "Kilohms", "Megohms"})
        Me.cboTC_R_Units.Location = New System.Drawing.Point(123, 24)
        Me.cboTC_R_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTC_R_Units.Name = "cboTC_R_Units"
        Me.cboTC_R_Units.Size = New System.Drawing.Size(95, 26)
        Me.cboTC_R_Units.TabIndex = 2
        '
        'pnlTC_C
        '
        Me.pnlTC_C.BackColor = System.Drawing.Color.Thistle
        Me.pnlTC_C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTC_C.Controls.Add(Me.grpTC_C)
        Me.pnlTC_C.Location = New System.Drawing.Point(291, 49)
        Me.pnlTC_C.Name = "pnlTC_C"
        Me.pnlTC_C.Size = New System.Drawing.Size(270, 83)
        Me.pnlTC_C.TabIndex = 16
        '
        'grpTC_C
        '
        Me.grpTC_C.Controls.Add(Me.txtTC_C)
        Me.grpTC_C.Controls.Add(Me.cboTC_C_Units)
        Me.grpTC_C.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTC_C.Location = New System.Drawing.Point(15, 6)
        Me.grpTC_C.Name = "grpTC_C"
        Me.grpTC_C.Size = New System.Drawing.Size(240, 63)
        Me.grpTC_C.TabIndex = 14
        Me.grpTC_C.TabStop = False
        Me.grpTC_C.Text = "Capacitance"
        '
        'txtTC_C
        '
        Me.txtTC_C.Location = New System.Drawing.Point(16, 26)
        Me.txtTC_C.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTC_C.Name = "txtTC_C"
        Me.txtTC_C.Size = New System.Drawing.Size(151, 26)
        Me.txtTC_C.TabIndex = 5
        '
        'cboTC_C_Units
        '
        Me.cboTC_C_Units.FormattingEnabled = True
        Me.cboTC_C_Units.Items.AddRange(New Object() {"F", "uF", "pF"})
        Me.cboTC_C_Units.Location = New System.Drawing.Point(175, 26)
        Me.cboTC_C_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTC_C_Units.Name = "cboTC_C_Units"
        Me.cboTC_C_Units.Size = New System.Drawing.Size(54, 26)
        Me.cboTC_C_Units.TabIndex = 6
        '
        'pnlTC_L
        '
        Me.pnlTC_L.BackColor = System.Drawing.Color.PowderBlue
        Me.pnlTC_L.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTC_L.Controls.Add(Me.grpTC_L)
        Me.pnlTC_L.Location = New System.Drawing.Point(291, 49)
        Me.pnlTC_L.Name = "pnlTC_L"
        Me.pnlTC_L.Size = New System.Drawing.Size(270, 83)
        Me.pnlTC_L.TabIndex = 13
        '
        'grpTC_L
        '
        Me.grpTC_L.Controls.Add(Me.txtTC_L)
        Me.grpTC_L.Controls.Add(Me.cboTC_L_Units)
        Me.grpTC_L.Location = New System.Drawing.Point(15, 4)
        Me.grpTC_L.Name = "grpTC_L"
        Me.grpTC_L.Size = New System.Drawing.Size(240, 63)
        Me.grpTC_L.TabIndex = 10
        Me.grpTC_L.TabStop = False
        Me.grpTC_L.Text = "Inductance"
        '
        'txtTC_L
        '
        Me.txtTC_L.Location = New System.Drawing.Point(19, 26)
        Me.txtTC_L.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTC_L.Name = "txtTC_L"
        Me.txtTC_L.Size = New System.Drawing.Size(151, 26)
        Me.txtTC_L.TabIndex = 7
        '
        'cboTC_L_Units
        '
        Me.cboTC_L_Units.FormattingEnabled = True
        Me.cboTC_L_Units.Items.AddRange(New Object() {"H", "mH", "uH"})
        Me.cboTC_L_Units.Location = New System.Drawing.Point(175, 26)
        Me.cboTC_L_Units.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboTC_L_Units.Name = "cboTC_L_Units"
        Me.cboTC_L_Units.Size = New System.Drawing.Size(54, 27)
        Me.cboTC_L_Units.TabIndex = 8
        '
        'frmRLCcalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(614, 564)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.pnlTitle)
        Me.Controls.Add(Me.mnuMain)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuMain
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmRLCcalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FENVEVIK R-L-C Calculator"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.pnlTitle.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.pageReactance.ResumeLayout(False)
        Me.pnlX_FC.ResumeLayout(False)
        Me.grpX_FC.ResumeLayout(False)
        Me.grpX_FC.PerformLayout()
        Me.pnlX_FL.ResumeLayout(False)
        Me.grpX_FL.ResumeLayout(False)
        Me.grpX_FL.PerformLayout()
        Me.pnlInductiveReactance.ResumeLayout(False)
        Me.grpInductiveReactance.ResumeLayout(False)
        Me.pnlCapacitiveReactance.ResumeLayout(False)
        Me.grpCapacitiveReactance.ResumeLayout(False)
        Me.pnlX_C.ResumeLayout(False)
        Me.grpX_C.ResumeLayout(False)
        Me.grpX_C.PerformLayout()
        Me.pnlX_L.ResumeLayout(False)
        Me.grpX_L.ResumeLayout(False)
        Me.grpX_L.PerformLayout()
        Me.pageImpedance.ResumeLayout(False)
        Me.pnlZ_F.ResumeLayout(False)
        Me.grpZ_F.ResumeLayout(False)
        Me.grpZ_F.PerformLayout()
        Me.pnlZ.ResumeLayout(False)
        Me.grpA.ResumeLayout(False)
        Me.grpZ.ResumeLayout(False)
        Me.pnlZ_R.ResumeLayout(False)
        Me.grpZ_R.ResumeLayout(False)
        Me.grpZ_R.PerformLayout()
        Me.pnlZ_C.ResumeLayout(False)
        Me.grpZ_C.ResumeLayout(False)
        Me.grpZ_C.PerformLayout()
        Me.pnlZ_L.ResumeLayout(False)
        Me.grpZ_L.ResumeLayout(False)
        Me.grpZ_L.PerformLayout()
        Me.pageResonantFrequency.ResumeLayout(False)
        Me.pnlResonantFrequency.ResumeLayout(False)
        Me.grpQ.ResumeLayout(False)
        Me.grpResonantFrequency.ResumeLayout(False)
        Me.pnlRF_R.ResumeLayout(False)
        Me.grpRF_R.ResumeLayout(False)
        Me.grpRF_R.PerformLayout()
        Me.pnlRF_C.ResumeLayout(False)
        Me.grpRF_C.ResumeLayout(False)
        Me.grpRF_C.PerformLayout()
        Me.pnlRF_L.ResumeLayout(False)
        Me.grpRF_L.ResumeLayout(False)
        Me.grpRF_L.PerformLayout()
        Me.pageTimeConstant.ResumeLayout(False)
        Me.pnlTimeConstant.ResumeLayout(False)
        Me.grpTimeConstant.ResumeLayout(False)
        Me.pnlTC_R.ResumeLayout(False)
        Me.grpTC_R.ResumeLayout(False)
        Me.grpTC_R.PerformLayout()
        Me.pnlTC_C.ResumeLayout(False)
        Me.grpTC_C.ResumeLayout(False)
        Me.grpTC_C.PerformLayout()
        Me.pnlTC_L.ResumeLayout(False)
        Me.grpTC_L.ResumeLayout(False)
        Me.grpTC_L.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDonate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrMain As System.Windows.Forms.Timer
    Friend WithEvents pnlTitle As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents pageImpedance As System.Windows.Forms.TabPage
    Friend WithEvents pageResonantFrequency As System.Windows.Forms.TabPage
    Friend WithEvents pageTimeConstant As System.Windows.Forms.TabPage
    Friend WithEvents pnlTC_R As System.Windows.Forms.Panel
    Friend WithEvents grpTC_R As System.Windows.Forms.GroupBox
    Friend WithEvents txtTC_R As System.Windows.Forms.TextBox
    Friend WithEvents cboTC_R_Units As System.Windows.Forms.ComboBox
    Friend WithEvents btnTimeConstantRC As System.Windows.Forms.Button
    Friend WithEvents btnTimeConstantRL As System.Windows.Forms.Button
    Friend WithEvents pnlTC_L As System.Windows.Forms.Panel
    Friend WithEvents grpTC_L As System.Windows.Forms.GroupBox
    Friend WithEvents txtTC_L As System.Windows.Forms.TextBox
    Friend WithEvents cboTC_L_Units As System.Windows.Forms.ComboBox
    Friend WithEvents lblTimeConstant As System.Windows.Forms.Label
    Friend WithEvents pnlTC_C As System.Windows.Forms.Panel
    Friend WithEvents grpTC_C As System.Windows.Forms.GroupBox
    Friend WithEvents txtTC_C As System.Windows.Forms.TextBox
    Friend WithEvents cboTC_C_Units As System.Windows.Forms.ComboBox
    Friend WithEvents btnCalculateTimeConstant As System.Windows.Forms.Button
    Friend WithEvents pnlTimeConstant As System.Windows.Forms.Panel
    Friend WithEvents grpTimeConstant As System.Windows.Forms.GroupBox
    Friend WithEvents lblTimeConstantUnits As System.Windows.Forms.Label
    Friend WithEvents pnlZ_F As System.Windows.Forms.Panel
    Friend WithEvents grpZ_F As System.Windows.Forms.GroupBox
    Friend WithEvents txtZ_F As System.Windows.Forms.TextBox
    Friend WithEvents cboZ_F_Units As System.Windows.Forms.ComboBox
    Friend WithEvents btnCalculateImpedance As System.Windows.Forms.Button
    Friend WithEvents pnlZ As System.Windows.Forms.Panel
    Friend WithEvents grpA As System.Windows.Forms.GroupBox
    Friend WithEvents lblAdmittanceAngle As System.Windows.Forms.Label
    Friend WithEvents lblAdmittance As System.Windows.Forms.Label
    Friend WithEvents grpZ As System.Windows.Forms.GroupBox
    Friend WithEvents lblImpedanceAngle As System.Windows.Forms.Label
    Friend WithEvents lblImpedance As System.Windows.Forms.Label
    Friend WithEvents btnSeriesImpedance As System.Windows.Forms.Button
    Friend WithEvents btnParallelImpedance As System.Windows.Forms.Button
    Friend WithEvents pnlZ_R As System.Windows.Forms.Panel
    Friend WithEvents grpZ_R As System.Windows.Forms.GroupBox
    Friend WithEvents txtZ_R As System.Windows.Forms.TextBox
    Friend WithEvents cboZ_R_Units As System.Windows.Forms.ComboBox
    Friend WithEvents pnlZ_C As System.Windows.Forms.Panel
    Friend WithEvents grpZ_C As System.Windows.Forms.GroupBox
    Friend WithEvents txtZ_C As System.Windows.Forms.TextBox
    Friend WithEvents cboZ_C_Units As System.Windows.Forms.ComboBox
    Friend WithEvents pnlZ_L As System.Windows.Forms.Panel
    Friend WithEvents grpZ_L As System.Windows.Forms.GroupBox
    Friend WithEvents txtZ_L As System.Windows.Forms.TextBox
    Friend WithEvents cboZ_L_Units As System.Windows.Forms.ComboBox
    Friend WithEvents btnCalulateResonance As System.Windows.Forms.Button
    Friend WithEvents pnlResonantFrequency As System.Windows.Forms.Panel
    Friend WithEvents grpQ As System.Windows.Forms.GroupBox
    Friend WithEvents lblQ As System.Windows.Forms.Label
    Friend WithEvents grpResonantFrequency As System.Windows.Forms.GroupBox
    Friend WithEvents lblResonantFrequency As System.Windows.Forms.Label
    Friend WithEvents btnSeriesResonance As System.Windows.Forms.Button
    Friend WithEvents btnParallelResonance As System.Windows.Forms.Button
    Friend WithEvents pnlRF_R As System.Windows.Forms.Panel
    Friend WithEvents grpRF_R As System.Windows.Forms.GroupBox
    Friend WithEvents txtRF_R As System.Windows.Forms.TextBox
    Friend WithEvents cboRF_R_Units As System.Windows.Forms.ComboBox
    Friend WithEvents pnlRF_C As System.Windows.Forms.Panel
    Friend WithEvents grpRF_C As System.Windows.Forms.GroupBox
    Friend WithEvents txtRF_C As System.Windows.Forms.TextBox
    Friend WithEvents cboRF_C_Units As System.Windows.Forms.ComboBox
    Friend WithEvents pnlRF_L As System.Windows.Forms.Panel
    Friend WithEvents grpRF_L As System.Windows.Forms.GroupBox
    Friend WithEvents txtRF_L As System.Windows.Forms.TextBox
    Friend WithEvents cboRF_L_Units As System.Windows.Forms.ComboBox
    Friend WithEvents pageReactance As System.Windows.Forms.TabPage
    Friend WithEvents btnCalculateInductiveReactance As System.Windows.Forms.Button
    Friend WithEvents pnlInductiveReactance As System.Windows.Forms.Panel
    Friend WithEvents grpInductiveReactance As System.Windows.Forms.GroupBox
    Friend WithEvents lblInductiveReactance As System.Windows.Forms.Label
    Friend WithEvents btnCalculateCapacitiveReactance As System.Windows.Forms.Button
    Friend WithEvents pnlCapacitiveReactance As System.Windows.Forms.Panel
    Friend WithEvents grpCapacitiveReactance As System.Windows.Forms.GroupBox
    Friend WithEvents lblCapacitiveReactance As System.Windows.Forms.Label
    Friend WithEvents pnlX_C As System.Windows.Forms.Panel
    Friend WithEvents grpX_C As System.Windows.Forms.GroupBox
    Friend WithEvents txtX_C As System.Windows.Forms.TextBox
    Friend WithEvents cboX_C_Units As System.Windows.Forms.ComboBox
    Friend WithEvents pnlX_L As System.Windows.Forms.Panel
    Friend WithEvents grpX_L As System.Windows.Forms.GroupBox
    Friend WithEvents txtX_L As System.Windows.Forms.TextBox
    Friend WithEvents cboX_L_Units As System.Windows.Forms.ComboBox
    Friend WithEvents pnlX_FC As System.Windows.Forms.Panel
    Friend WithEvents grpX_FC As System.Windows.Forms.GroupBox
    Friend WithEvents txtX_FC As System.Windows.Forms.TextBox
    Friend WithEvents cboX_FC_Units As System.Windows.Forms.ComboBox
    Friend WithEvents pnlX_FL As System.Windows.Forms.Panel
    Friend WithEvents grpX_FL As System.Windows.Forms.GroupBox
    Friend WithEvents txtX_FL As System.Windows.Forms.TextBox
    Friend WithEvents cboX_FL_Units As System.Windows.Forms.ComboBox

End Class
