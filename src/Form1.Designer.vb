<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenBALFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveBALFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenBALDecryptedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_STR_TeamWork = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_STR_Tenacity = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_STR_Form = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_STR_DEF = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_STR_ATK = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_PWR_Jump = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_PWR_ShotPower = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_PWR_Stamina = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_PWR_BodyBalance = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_SPD_TopSpd = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NumericUpDown_SPD_DribbleSpd = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NumericUpDown_SPD_ExPower = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NumericUpDown_SPD_Respons = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_TEC_GKSkills = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_WeakFootUse = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_WeakFootAcc = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_BallCtrl = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_Swerve = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_PlaceKicking = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_ShotAcc = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_LongPassSpd = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_LongPassAcc = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_ShortPassSpd = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_ShortPassAcc = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_DribbleAcc = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_HeaderAcc = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_Defence = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_TEC_Attack = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox_GRL_ShirtName = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_POS_GK = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_RB = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_CB = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_SWP = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_LB = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_RMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_AMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_CMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_DMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_RWF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_SS = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_LMF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_CF = New System.Windows.Forms.CheckBox()
        Me.CheckBox_POS_LWF = New System.Windows.Forms.CheckBox()
        Me.ComboBox_RGPOS = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDown_GRL_Age = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_GRL_Weight = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_GRL_Height = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_Nationality = New System.Windows.Forms.ComboBox()
        Me.TextBox_GRL_PlayerName = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetMaxStatsAndPositionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NumericUpDown_STR_TeamWork, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_STR_Tenacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_STR_Form, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_STR_DEF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_STR_ATK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDown_PWR_Jump, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_PWR_ShotPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_PWR_Stamina, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_PWR_BodyBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown_SPD_TopSpd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SPD_DribbleSpd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SPD_ExPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_SPD_Respons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown_TEC_GKSkills, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_WeakFootUse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_WeakFootAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_BallCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_Swerve, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_PlaceKicking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_ShotAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_LongPassSpd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_LongPassAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_ShortPassSpd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_ShortPassAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_DribbleAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_HeaderAcc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_Defence, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_TEC_Attack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDown_GRL_Age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_GRL_Weight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_GRL_Height, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(653, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenBALFileToolStripMenuItem, Me.SaveBALFileToolStripMenuItem, Me.ToolStripSeparator1, Me.OpenBALDecryptedToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenBALFileToolStripMenuItem
        '
        Me.OpenBALFileToolStripMenuItem.Name = "OpenBALFileToolStripMenuItem"
        Me.OpenBALFileToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenBALFileToolStripMenuItem.Text = "Open BAL File"
        '
        'SaveBALFileToolStripMenuItem
        '
        Me.SaveBALFileToolStripMenuItem.Enabled = False
        Me.SaveBALFileToolStripMenuItem.Name = "SaveBALFileToolStripMenuItem"
        Me.SaveBALFileToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveBALFileToolStripMenuItem.Text = "Save BAL File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'OpenBALDecryptedToolStripMenuItem
        '
        Me.OpenBALDecryptedToolStripMenuItem.Name = "OpenBALDecryptedToolStripMenuItem"
        Me.OpenBALDecryptedToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.OpenBALDecryptedToolStripMenuItem.Text = "Open Decrypted BAL File"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Enabled = False
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(212, 22)
        Me.ToolStripMenuItem1.Text = "Save Decrypted BAL File"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 472)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(653, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(653, 448)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(645, 422)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(215, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(423, 410)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "General Abilities"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_STR_TeamWork)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_STR_Tenacity)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_STR_Form)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_STR_DEF)
        Me.GroupBox6.Controls.Add(Me.NumericUpDown_STR_ATK)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Location = New System.Drawing.Point(212, 249)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 153)
        Me.GroupBox6.TabIndex = 21
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Strength"
        '
        'NumericUpDown_STR_TeamWork
        '
        Me.NumericUpDown_STR_TeamWork.Location = New System.Drawing.Point(146, 106)
        Me.NumericUpDown_STR_TeamWork.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_STR_TeamWork.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_STR_TeamWork.Name = "NumericUpDown_STR_TeamWork"
        Me.NumericUpDown_STR_TeamWork.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_STR_TeamWork.TabIndex = 32
        Me.NumericUpDown_STR_TeamWork.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_STR_Tenacity
        '
        Me.NumericUpDown_STR_Tenacity.Location = New System.Drawing.Point(146, 84)
        Me.NumericUpDown_STR_Tenacity.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_STR_Tenacity.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_STR_Tenacity.Name = "NumericUpDown_STR_Tenacity"
        Me.NumericUpDown_STR_Tenacity.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_STR_Tenacity.TabIndex = 31
        Me.NumericUpDown_STR_Tenacity.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_STR_Form
        '
        Me.NumericUpDown_STR_Form.Enabled = False
        Me.NumericUpDown_STR_Form.Location = New System.Drawing.Point(146, 62)
        Me.NumericUpDown_STR_Form.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_STR_Form.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_STR_Form.Name = "NumericUpDown_STR_Form"
        Me.NumericUpDown_STR_Form.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_STR_Form.TabIndex = 30
        Me.NumericUpDown_STR_Form.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_STR_DEF
        '
        Me.NumericUpDown_STR_DEF.Enabled = False
        Me.NumericUpDown_STR_DEF.Location = New System.Drawing.Point(146, 40)
        Me.NumericUpDown_STR_DEF.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_STR_DEF.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_STR_DEF.Name = "NumericUpDown_STR_DEF"
        Me.NumericUpDown_STR_DEF.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_STR_DEF.TabIndex = 29
        Me.NumericUpDown_STR_DEF.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_STR_ATK
        '
        Me.NumericUpDown_STR_ATK.Enabled = False
        Me.NumericUpDown_STR_ATK.Location = New System.Drawing.Point(146, 18)
        Me.NumericUpDown_STR_ATK.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_STR_ATK.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_STR_ATK.Name = "NumericUpDown_STR_ATK"
        Me.NumericUpDown_STR_ATK.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_STR_ATK.TabIndex = 28
        Me.NumericUpDown_STR_ATK.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 108)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 13)
        Me.Label25.TabIndex = 19
        Me.Label25.Text = "Teamwork :"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 86)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(55, 13)
        Me.Label26.TabIndex = 18
        Me.Label26.Text = "Tenacity :"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Enabled = False
        Me.Label27.Location = New System.Drawing.Point(7, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(89, 13)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "ATK Awareness :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Enabled = False
        Me.Label28.Location = New System.Drawing.Point(7, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(89, 13)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "DEF Awareness :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Enabled = False
        Me.Label29.Location = New System.Drawing.Point(7, 64)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Form :"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.NumericUpDown_PWR_Jump)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown_PWR_ShotPower)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown_PWR_Stamina)
        Me.GroupBox5.Controls.Add(Me.NumericUpDown_PWR_BodyBalance)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Location = New System.Drawing.Point(212, 132)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 111)
        Me.GroupBox5.TabIndex = 20
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Power"
        '
        'NumericUpDown_PWR_Jump
        '
        Me.NumericUpDown_PWR_Jump.Location = New System.Drawing.Point(146, 84)
        Me.NumericUpDown_PWR_Jump.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_PWR_Jump.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_PWR_Jump.Name = "NumericUpDown_PWR_Jump"
        Me.NumericUpDown_PWR_Jump.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_PWR_Jump.TabIndex = 27
        Me.NumericUpDown_PWR_Jump.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_PWR_ShotPower
        '
        Me.NumericUpDown_PWR_ShotPower.Location = New System.Drawing.Point(146, 62)
        Me.NumericUpDown_PWR_ShotPower.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_PWR_ShotPower.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_PWR_ShotPower.Name = "NumericUpDown_PWR_ShotPower"
        Me.NumericUpDown_PWR_ShotPower.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_PWR_ShotPower.TabIndex = 26
        Me.NumericUpDown_PWR_ShotPower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_PWR_Stamina
        '
        Me.NumericUpDown_PWR_Stamina.Location = New System.Drawing.Point(146, 40)
        Me.NumericUpDown_PWR_Stamina.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_PWR_Stamina.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_PWR_Stamina.Name = "NumericUpDown_PWR_Stamina"
        Me.NumericUpDown_PWR_Stamina.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_PWR_Stamina.TabIndex = 24
        Me.NumericUpDown_PWR_Stamina.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_PWR_BodyBalance
        '
        Me.NumericUpDown_PWR_BodyBalance.Location = New System.Drawing.Point(146, 18)
        Me.NumericUpDown_PWR_BodyBalance.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_PWR_BodyBalance.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_PWR_BodyBalance.Name = "NumericUpDown_PWR_BodyBalance"
        Me.NumericUpDown_PWR_BodyBalance.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_PWR_BodyBalance.TabIndex = 23
        Me.NumericUpDown_PWR_BodyBalance.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 86)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(39, 13)
        Me.Label24.TabIndex = 19
        Me.Label24.Text = "Jump :"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(69, 13)
        Me.Label20.TabIndex = 18
        Me.Label20.Text = "Shot Power :"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(78, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Body Balance :"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(7, 42)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 13)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Stamina :"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SPD_TopSpd)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SPD_DribbleSpd)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SPD_ExPower)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.NumericUpDown_SPD_Respons)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Location = New System.Drawing.Point(212, 18)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 108)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Speed"
        '
        'NumericUpDown_SPD_TopSpd
        '
        Me.NumericUpDown_SPD_TopSpd.Location = New System.Drawing.Point(146, 82)
        Me.NumericUpDown_SPD_TopSpd.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_SPD_TopSpd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_SPD_TopSpd.Name = "NumericUpDown_SPD_TopSpd"
        Me.NumericUpDown_SPD_TopSpd.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_SPD_TopSpd.TabIndex = 22
        Me.NumericUpDown_SPD_TopSpd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 87)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 13)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Top Speed :"
        '
        'NumericUpDown_SPD_DribbleSpd
        '
        Me.NumericUpDown_SPD_DribbleSpd.Location = New System.Drawing.Point(146, 60)
        Me.NumericUpDown_SPD_DribbleSpd.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_SPD_DribbleSpd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_SPD_DribbleSpd.Name = "NumericUpDown_SPD_DribbleSpd"
        Me.NumericUpDown_SPD_DribbleSpd.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_SPD_DribbleSpd.TabIndex = 21
        Me.NumericUpDown_SPD_DribbleSpd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Responsiveness :"
        '
        'NumericUpDown_SPD_ExPower
        '
        Me.NumericUpDown_SPD_ExPower.Location = New System.Drawing.Point(146, 38)
        Me.NumericUpDown_SPD_ExPower.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_SPD_ExPower.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_SPD_ExPower.Name = "NumericUpDown_SPD_ExPower"
        Me.NumericUpDown_SPD_ExPower.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_SPD_ExPower.TabIndex = 20
        Me.NumericUpDown_SPD_ExPower.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 13)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "Explosive Power :"
        '
        'NumericUpDown_SPD_Respons
        '
        Me.NumericUpDown_SPD_Respons.Location = New System.Drawing.Point(146, 16)
        Me.NumericUpDown_SPD_Respons.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_SPD_Respons.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_SPD_Respons.Name = "NumericUpDown_SPD_Respons"
        Me.NumericUpDown_SPD_Respons.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_SPD_Respons.TabIndex = 19
        Me.NumericUpDown_SPD_Respons.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "Dribble Speed :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_GKSkills)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_WeakFootUse)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_WeakFootAcc)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_BallCtrl)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_Swerve)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_PlaceKicking)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_ShotAcc)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_LongPassSpd)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_LongPassAcc)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_ShortPassSpd)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_ShortPassAcc)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_DribbleAcc)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_HeaderAcc)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_Defence)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_TEC_Attack)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 384)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Techinque"
        '
        'NumericUpDown_TEC_GKSkills
        '
        Me.NumericUpDown_TEC_GKSkills.Location = New System.Drawing.Point(146, 349)
        Me.NumericUpDown_TEC_GKSkills.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_GKSkills.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_GKSkills.Name = "NumericUpDown_TEC_GKSkills"
        Me.NumericUpDown_TEC_GKSkills.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_GKSkills.TabIndex = 29
        Me.NumericUpDown_TEC_GKSkills.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_WeakFootUse
        '
        Me.NumericUpDown_TEC_WeakFootUse.Enabled = False
        Me.NumericUpDown_TEC_WeakFootUse.Location = New System.Drawing.Point(146, 325)
        Me.NumericUpDown_TEC_WeakFootUse.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_WeakFootUse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_WeakFootUse.Name = "NumericUpDown_TEC_WeakFootUse"
        Me.NumericUpDown_TEC_WeakFootUse.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_WeakFootUse.TabIndex = 28
        Me.NumericUpDown_TEC_WeakFootUse.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_WeakFootAcc
        '
        Me.NumericUpDown_TEC_WeakFootAcc.Enabled = False
        Me.NumericUpDown_TEC_WeakFootAcc.Location = New System.Drawing.Point(146, 300)
        Me.NumericUpDown_TEC_WeakFootAcc.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_WeakFootAcc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_WeakFootAcc.Name = "NumericUpDown_TEC_WeakFootAcc"
        Me.NumericUpDown_TEC_WeakFootAcc.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_WeakFootAcc.TabIndex = 27
        Me.NumericUpDown_TEC_WeakFootAcc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_BallCtrl
        '
        Me.NumericUpDown_TEC_BallCtrl.Location = New System.Drawing.Point(146, 276)
        Me.NumericUpDown_TEC_BallCtrl.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_BallCtrl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_BallCtrl.Name = "NumericUpDown_TEC_BallCtrl"
        Me.NumericUpDown_TEC_BallCtrl.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_BallCtrl.TabIndex = 26
        Me.NumericUpDown_TEC_BallCtrl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_Swerve
        '
        Me.NumericUpDown_TEC_Swerve.Location = New System.Drawing.Point(146, 252)
        Me.NumericUpDown_TEC_Swerve.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_Swerve.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_Swerve.Name = "NumericUpDown_TEC_Swerve"
        Me.NumericUpDown_TEC_Swerve.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_Swerve.TabIndex = 25
        Me.NumericUpDown_TEC_Swerve.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_PlaceKicking
        '
        Me.NumericUpDown_TEC_PlaceKicking.Location = New System.Drawing.Point(146, 229)
        Me.NumericUpDown_TEC_PlaceKicking.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_PlaceKicking.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_PlaceKicking.Name = "NumericUpDown_TEC_PlaceKicking"
        Me.NumericUpDown_TEC_PlaceKicking.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_PlaceKicking.TabIndex = 24
        Me.NumericUpDown_TEC_PlaceKicking.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_ShotAcc
        '
        Me.NumericUpDown_TEC_ShotAcc.Location = New System.Drawing.Point(146, 205)
        Me.NumericUpDown_TEC_ShotAcc.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_ShotAcc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_ShotAcc.Name = "NumericUpDown_TEC_ShotAcc"
        Me.NumericUpDown_TEC_ShotAcc.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_ShotAcc.TabIndex = 23
        Me.NumericUpDown_TEC_ShotAcc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_LongPassSpd
        '
        Me.NumericUpDown_TEC_LongPassSpd.Location = New System.Drawing.Point(146, 181)
        Me.NumericUpDown_TEC_LongPassSpd.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_LongPassSpd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_LongPassSpd.Name = "NumericUpDown_TEC_LongPassSpd"
        Me.NumericUpDown_TEC_LongPassSpd.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_LongPassSpd.TabIndex = 22
        Me.NumericUpDown_TEC_LongPassSpd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_LongPassAcc
        '
        Me.NumericUpDown_TEC_LongPassAcc.Location = New System.Drawing.Point(146, 156)
        Me.NumericUpDown_TEC_LongPassAcc.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_LongPassAcc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_LongPassAcc.Name = "NumericUpDown_TEC_LongPassAcc"
        Me.NumericUpDown_TEC_LongPassAcc.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_LongPassAcc.TabIndex = 21
        Me.NumericUpDown_TEC_LongPassAcc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_ShortPassSpd
        '
        Me.NumericUpDown_TEC_ShortPassSpd.Location = New System.Drawing.Point(146, 132)
        Me.NumericUpDown_TEC_ShortPassSpd.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_ShortPassSpd.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_ShortPassSpd.Name = "NumericUpDown_TEC_ShortPassSpd"
        Me.NumericUpDown_TEC_ShortPassSpd.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_ShortPassSpd.TabIndex = 20
        Me.NumericUpDown_TEC_ShortPassSpd.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_ShortPassAcc
        '
        Me.NumericUpDown_TEC_ShortPassAcc.Location = New System.Drawing.Point(146, 108)
        Me.NumericUpDown_TEC_ShortPassAcc.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_ShortPassAcc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_ShortPassAcc.Name = "NumericUpDown_TEC_ShortPassAcc"
        Me.NumericUpDown_TEC_ShortPassAcc.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_ShortPassAcc.TabIndex = 19
        Me.NumericUpDown_TEC_ShortPassAcc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_DribbleAcc
        '
        Me.NumericUpDown_TEC_DribbleAcc.Location = New System.Drawing.Point(146, 84)
        Me.NumericUpDown_TEC_DribbleAcc.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_DribbleAcc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_DribbleAcc.Name = "NumericUpDown_TEC_DribbleAcc"
        Me.NumericUpDown_TEC_DribbleAcc.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_DribbleAcc.TabIndex = 18
        Me.NumericUpDown_TEC_DribbleAcc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_HeaderAcc
        '
        Me.NumericUpDown_TEC_HeaderAcc.Location = New System.Drawing.Point(146, 59)
        Me.NumericUpDown_TEC_HeaderAcc.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_HeaderAcc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_HeaderAcc.Name = "NumericUpDown_TEC_HeaderAcc"
        Me.NumericUpDown_TEC_HeaderAcc.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_HeaderAcc.TabIndex = 17
        Me.NumericUpDown_TEC_HeaderAcc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_Defence
        '
        Me.NumericUpDown_TEC_Defence.Location = New System.Drawing.Point(146, 35)
        Me.NumericUpDown_TEC_Defence.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_Defence.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_Defence.Name = "NumericUpDown_TEC_Defence"
        Me.NumericUpDown_TEC_Defence.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_Defence.TabIndex = 16
        Me.NumericUpDown_TEC_Defence.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown_TEC_Attack
        '
        Me.NumericUpDown_TEC_Attack.Location = New System.Drawing.Point(146, 10)
        Me.NumericUpDown_TEC_Attack.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericUpDown_TEC_Attack.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_TEC_Attack.Name = "NumericUpDown_TEC_Attack"
        Me.NumericUpDown_TEC_Attack.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_TEC_Attack.TabIndex = 15
        Me.NumericUpDown_TEC_Attack.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Attack :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Defence :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Header Accuracy :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Dribble Accuracy :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(5, 352)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(101, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Goal Kepping Skills :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Short-Pass Accuracy :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Enabled = False
        Me.Label14.Location = New System.Drawing.Point(5, 328)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "Weak Foot Use :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Short-Pass Speed :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Enabled = False
        Me.Label13.Location = New System.Drawing.Point(4, 304)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Weak Foot Acc :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Long-Pass Accuracy :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 280)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Ball Control :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 184)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Long-Pass Speed :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 256)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Swerve :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Shot Accuracy :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 232)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Place Kicking :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox_GRL_ShirtName)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.ComboBox_RGPOS)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.ComboBox3)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_GRL_Age)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_GRL_Weight)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown_GRL_Height)
        Me.GroupBox1.Controls.Add(Me.ComboBox_Nationality)
        Me.GroupBox1.Controls.Add(Me.TextBox_GRL_PlayerName)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(203, 410)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "General Settings"
        '
        'TextBox_GRL_ShirtName
        '
        Me.TextBox_GRL_ShirtName.Enabled = False
        Me.TextBox_GRL_ShirtName.Location = New System.Drawing.Point(83, 39)
        Me.TextBox_GRL_ShirtName.MaxLength = 15
        Me.TextBox_GRL_ShirtName.Name = "TextBox_GRL_ShirtName"
        Me.TextBox_GRL_ShirtName.Size = New System.Drawing.Size(113, 20)
        Me.TextBox_GRL_ShirtName.TabIndex = 25
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Enabled = False
        Me.Label23.Location = New System.Drawing.Point(3, 42)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(66, 13)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "Shirt Name :"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_GK)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_RB)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_CB)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_SWP)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_LB)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_RMF)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_AMF)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_CMF)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_DMF)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_RWF)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_SS)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_LMF)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_CF)
        Me.GroupBox7.Controls.Add(Me.CheckBox_POS_LWF)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(3, 249)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(193, 148)
        Me.GroupBox7.TabIndex = 23
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Positions"
        '
        'CheckBox_POS_GK
        '
        Me.CheckBox_POS_GK.AutoSize = True
        Me.CheckBox_POS_GK.Location = New System.Drawing.Point(71, 14)
        Me.CheckBox_POS_GK.Name = "CheckBox_POS_GK"
        Me.CheckBox_POS_GK.Size = New System.Drawing.Size(39, 17)
        Me.CheckBox_POS_GK.TabIndex = 49
        Me.CheckBox_POS_GK.Text = "GK"
        Me.CheckBox_POS_GK.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_RB
        '
        Me.CheckBox_POS_RB.AutoSize = True
        Me.CheckBox_POS_RB.Location = New System.Drawing.Point(133, 97)
        Me.CheckBox_POS_RB.Name = "CheckBox_POS_RB"
        Me.CheckBox_POS_RB.Size = New System.Drawing.Size(39, 17)
        Me.CheckBox_POS_RB.TabIndex = 48
        Me.CheckBox_POS_RB.Text = "RB"
        Me.CheckBox_POS_RB.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_CB
        '
        Me.CheckBox_POS_CB.AutoSize = True
        Me.CheckBox_POS_CB.Location = New System.Drawing.Point(133, 77)
        Me.CheckBox_POS_CB.Name = "CheckBox_POS_CB"
        Me.CheckBox_POS_CB.Size = New System.Drawing.Size(39, 17)
        Me.CheckBox_POS_CB.TabIndex = 47
        Me.CheckBox_POS_CB.Text = "CB"
        Me.CheckBox_POS_CB.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_SWP
        '
        Me.CheckBox_POS_SWP.AutoSize = True
        Me.CheckBox_POS_SWP.Location = New System.Drawing.Point(133, 57)
        Me.CheckBox_POS_SWP.Name = "CheckBox_POS_SWP"
        Me.CheckBox_POS_SWP.Size = New System.Drawing.Size(48, 17)
        Me.CheckBox_POS_SWP.TabIndex = 46
        Me.CheckBox_POS_SWP.Text = "SWP"
        Me.CheckBox_POS_SWP.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_LB
        '
        Me.CheckBox_POS_LB.AutoSize = True
        Me.CheckBox_POS_LB.Location = New System.Drawing.Point(133, 37)
        Me.CheckBox_POS_LB.Name = "CheckBox_POS_LB"
        Me.CheckBox_POS_LB.Size = New System.Drawing.Size(37, 17)
        Me.CheckBox_POS_LB.TabIndex = 45
        Me.CheckBox_POS_LB.Text = "LB"
        Me.CheckBox_POS_LB.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_RMF
        '
        Me.CheckBox_POS_RMF.AutoSize = True
        Me.CheckBox_POS_RMF.Location = New System.Drawing.Point(71, 121)
        Me.CheckBox_POS_RMF.Name = "CheckBox_POS_RMF"
        Me.CheckBox_POS_RMF.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox_POS_RMF.TabIndex = 44
        Me.CheckBox_POS_RMF.Text = "RMF"
        Me.CheckBox_POS_RMF.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_AMF
        '
        Me.CheckBox_POS_AMF.AutoSize = True
        Me.CheckBox_POS_AMF.Location = New System.Drawing.Point(71, 58)
        Me.CheckBox_POS_AMF.Name = "CheckBox_POS_AMF"
        Me.CheckBox_POS_AMF.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox_POS_AMF.TabIndex = 43
        Me.CheckBox_POS_AMF.Text = "AMF"
        Me.CheckBox_POS_AMF.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_CMF
        '
        Me.CheckBox_POS_CMF.AutoSize = True
        Me.CheckBox_POS_CMF.Location = New System.Drawing.Point(71, 79)
        Me.CheckBox_POS_CMF.Name = "CheckBox_POS_CMF"
        Me.CheckBox_POS_CMF.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox_POS_CMF.TabIndex = 42
        Me.CheckBox_POS_CMF.Text = "CMF"
        Me.CheckBox_POS_CMF.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_DMF
        '
        Me.CheckBox_POS_DMF.AutoSize = True
        Me.CheckBox_POS_DMF.Location = New System.Drawing.Point(71, 100)
        Me.CheckBox_POS_DMF.Name = "CheckBox_POS_DMF"
        Me.CheckBox_POS_DMF.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox_POS_DMF.TabIndex = 41
        Me.CheckBox_POS_DMF.Text = "DMF"
        Me.CheckBox_POS_DMF.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_RWF
        '
        Me.CheckBox_POS_RWF.AutoSize = True
        Me.CheckBox_POS_RWF.Location = New System.Drawing.Point(10, 99)
        Me.CheckBox_POS_RWF.Name = "CheckBox_POS_RWF"
        Me.CheckBox_POS_RWF.Size = New System.Drawing.Size(49, 17)
        Me.CheckBox_POS_RWF.TabIndex = 40
        Me.CheckBox_POS_RWF.Text = "RWF"
        Me.CheckBox_POS_RWF.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_SS
        '
        Me.CheckBox_POS_SS.AutoSize = True
        Me.CheckBox_POS_SS.Location = New System.Drawing.Point(10, 79)
        Me.CheckBox_POS_SS.Name = "CheckBox_POS_SS"
        Me.CheckBox_POS_SS.Size = New System.Drawing.Size(38, 17)
        Me.CheckBox_POS_SS.TabIndex = 39
        Me.CheckBox_POS_SS.Text = "SS"
        Me.CheckBox_POS_SS.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_LMF
        '
        Me.CheckBox_POS_LMF.AutoSize = True
        Me.CheckBox_POS_LMF.Location = New System.Drawing.Point(71, 37)
        Me.CheckBox_POS_LMF.Name = "CheckBox_POS_LMF"
        Me.CheckBox_POS_LMF.Size = New System.Drawing.Size(45, 17)
        Me.CheckBox_POS_LMF.TabIndex = 38
        Me.CheckBox_POS_LMF.Text = "LMF"
        Me.CheckBox_POS_LMF.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_CF
        '
        Me.CheckBox_POS_CF.AutoSize = True
        Me.CheckBox_POS_CF.Location = New System.Drawing.Point(10, 59)
        Me.CheckBox_POS_CF.Name = "CheckBox_POS_CF"
        Me.CheckBox_POS_CF.Size = New System.Drawing.Size(39, 17)
        Me.CheckBox_POS_CF.TabIndex = 37
        Me.CheckBox_POS_CF.Text = "CF"
        Me.CheckBox_POS_CF.UseVisualStyleBackColor = True
        '
        'CheckBox_POS_LWF
        '
        Me.CheckBox_POS_LWF.AutoSize = True
        Me.CheckBox_POS_LWF.Location = New System.Drawing.Point(10, 39)
        Me.CheckBox_POS_LWF.Name = "CheckBox_POS_LWF"
        Me.CheckBox_POS_LWF.Size = New System.Drawing.Size(47, 17)
        Me.CheckBox_POS_LWF.TabIndex = 36
        Me.CheckBox_POS_LWF.Text = "LWF"
        Me.CheckBox_POS_LWF.UseVisualStyleBackColor = True
        '
        'ComboBox_RGPOS
        '
        Me.ComboBox_RGPOS.Enabled = False
        Me.ComboBox_RGPOS.FormattingEnabled = True
        Me.ComboBox_RGPOS.Items.AddRange(New Object() {"GK", "SWP", "CB", "RB", "LB", "DMF", "CMF", "RMF", "LMF", "AMF", "LWF", "RWF", "SS", "CF"})
        Me.ComboBox_RGPOS.Location = New System.Drawing.Point(123, 223)
        Me.ComboBox_RGPOS.Name = "ComboBox_RGPOS"
        Me.ComboBox_RGPOS.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox_RGPOS.TabIndex = 22
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Enabled = False
        Me.Label37.Location = New System.Drawing.Point(6, 227)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(111, 13)
        Me.Label37.TabIndex = 21
        Me.Label37.Text = "Registered Positions :"
        '
        'ComboBox3
        '
        Me.ComboBox3.Enabled = False
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Right", "Left"})
        Me.ComboBox3.Location = New System.Drawing.Point(83, 183)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox3.TabIndex = 20
        '
        'ComboBox2
        '
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"A", "B", "C"})
        Me.ComboBox2.Location = New System.Drawing.Point(83, 159)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(48, 21)
        Me.ComboBox2.TabIndex = 19
        '
        'NumericUpDown_GRL_Age
        '
        Me.NumericUpDown_GRL_Age.Enabled = False
        Me.NumericUpDown_GRL_Age.Location = New System.Drawing.Point(83, 136)
        Me.NumericUpDown_GRL_Age.Maximum = New Decimal(New Integer() {46, 0, 0, 0})
        Me.NumericUpDown_GRL_Age.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_GRL_Age.Name = "NumericUpDown_GRL_Age"
        Me.NumericUpDown_GRL_Age.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_GRL_Age.TabIndex = 18
        Me.NumericUpDown_GRL_Age.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumericUpDown_GRL_Weight
        '
        Me.NumericUpDown_GRL_Weight.Enabled = False
        Me.NumericUpDown_GRL_Weight.Location = New System.Drawing.Point(83, 112)
        Me.NumericUpDown_GRL_Weight.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_GRL_Weight.Minimum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.NumericUpDown_GRL_Weight.Name = "NumericUpDown_GRL_Weight"
        Me.NumericUpDown_GRL_Weight.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_GRL_Weight.TabIndex = 17
        Me.NumericUpDown_GRL_Weight.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'NumericUpDown_GRL_Height
        '
        Me.NumericUpDown_GRL_Height.Location = New System.Drawing.Point(83, 88)
        Me.NumericUpDown_GRL_Height.Maximum = New Decimal(New Integer() {205, 0, 0, 0})
        Me.NumericUpDown_GRL_Height.Minimum = New Decimal(New Integer() {148, 0, 0, 0})
        Me.NumericUpDown_GRL_Height.Name = "NumericUpDown_GRL_Height"
        Me.NumericUpDown_GRL_Height.Size = New System.Drawing.Size(48, 20)
        Me.NumericUpDown_GRL_Height.TabIndex = 16
        Me.NumericUpDown_GRL_Height.Value = New Decimal(New Integer() {148, 0, 0, 0})
        '
        'ComboBox_Nationality
        '
        Me.ComboBox_Nationality.Enabled = False
        Me.ComboBox_Nationality.FormattingEnabled = True
        Me.ComboBox_Nationality.Location = New System.Drawing.Point(83, 63)
        Me.ComboBox_Nationality.Name = "ComboBox_Nationality"
        Me.ComboBox_Nationality.Size = New System.Drawing.Size(113, 21)
        Me.ComboBox_Nationality.TabIndex = 9
        '
        'TextBox_GRL_PlayerName
        '
        Me.TextBox_GRL_PlayerName.Enabled = False
        Me.TextBox_GRL_PlayerName.Location = New System.Drawing.Point(83, 15)
        Me.TextBox_GRL_PlayerName.MaxLength = 19
        Me.TextBox_GRL_PlayerName.Name = "TextBox_GRL_PlayerName"
        Me.TextBox_GRL_PlayerName.Size = New System.Drawing.Size(113, 20)
        Me.TextBox_GRL_PlayerName.TabIndex = 8
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Enabled = False
        Me.Label36.Location = New System.Drawing.Point(3, 186)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(71, 13)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "Strong Foot :"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Enabled = False
        Me.Label35.Location = New System.Drawing.Point(3, 162)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 13)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "Injury Level :"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Enabled = False
        Me.Label34.Location = New System.Drawing.Point(3, 137)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(33, 13)
        Me.Label34.TabIndex = 5
        Me.Label34.Text = "Age :"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Enabled = False
        Me.Label33.Location = New System.Drawing.Point(3, 114)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(48, 13)
        Me.Label33.TabIndex = 4
        Me.Label33.Text = "Weight :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(3, 90)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 13)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Height :"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Enabled = False
        Me.Label31.Location = New System.Drawing.Point(3, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 13)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "Nationality :"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Enabled = False
        Me.Label30.Location = New System.Drawing.Point(3, 18)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(74, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Player Name :"
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(645, 422)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Special Abilities"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetMaxStatsAndPositionsToolStripMenuItem})
        Me.EditToolStripMenuItem.Enabled = False
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'GetMaxStatsAndPositionsToolStripMenuItem
        '
        Me.GetMaxStatsAndPositionsToolStripMenuItem.Name = "GetMaxStatsAndPositionsToolStripMenuItem"
        Me.GetMaxStatsAndPositionsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.GetMaxStatsAndPositionsToolStripMenuItem.Text = "Set Max Stats And Positions"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 494)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.Text = "SolmeTia PES 2013 BAL Editor V1.4 by TorlaVio 漢化Ralberen"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NumericUpDown_STR_TeamWork, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_STR_Tenacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_STR_Form, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_STR_DEF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_STR_ATK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDown_PWR_Jump, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_PWR_ShotPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_PWR_Stamina, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_PWR_BodyBalance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown_SPD_TopSpd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SPD_DribbleSpd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SPD_ExPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_SPD_Respons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown_TEC_GKSkills, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_WeakFootUse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_WeakFootAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_BallCtrl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_Swerve, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_PlaceKicking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_ShotAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_LongPassSpd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_LongPassAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_ShortPassSpd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_ShortPassAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_DribbleAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_HeaderAcc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_Defence, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_TEC_Attack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.NumericUpDown_GRL_Age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_GRL_Weight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_GRL_Height, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        ResourceLoader.LoadResources(Me)

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenBALFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveBALFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_TEC_DribbleAcc As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_HeaderAcc As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_Defence As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_Attack As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_STR_TeamWork As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_STR_Tenacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_STR_Form As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_STR_DEF As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_STR_ATK As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_PWR_Jump As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_PWR_ShotPower As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_PWR_Stamina As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_PWR_BodyBalance As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SPD_TopSpd As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SPD_DribbleSpd As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SPD_ExPower As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_SPD_Respons As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_GKSkills As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_WeakFootUse As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_WeakFootAcc As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_BallCtrl As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_Swerve As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_PlaceKicking As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_ShotAcc As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_LongPassSpd As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_LongPassAcc As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_ShortPassSpd As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_TEC_ShortPassAcc As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents NumericUpDown_GRL_Age As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_GRL_Weight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_GRL_Height As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox_Nationality As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_GRL_PlayerName As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_RGPOS As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_POS_RB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_CB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_SWP As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_LB As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_RMF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_AMF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_CMF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_DMF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_RWF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_SS As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_LMF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_CF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_LWF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_POS_GK As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_GRL_ShirtName As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenBALDecryptedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetMaxStatsAndPositionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
