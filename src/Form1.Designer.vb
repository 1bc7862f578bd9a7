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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.UpsideDownCheckBox = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PracticeRadio = New System.Windows.Forms.RadioButton
        Me.LearnRadio = New System.Windows.Forms.RadioButton
        Me.LearningGroup = New System.Windows.Forms.GroupBox
        Me.Dm = New System.Windows.Forms.Button
        Me.Ddm = New System.Windows.Forms.Button
        Me.Dcm = New System.Windows.Forms.Button
        Me.Dmm = New System.Windows.Forms.Button
        Me.mmLabel = New System.Windows.Forms.Label
        Me.cmLabel = New System.Windows.Forms.Label
        Me.mLabel2 = New System.Windows.Forms.Label
        Me.dmLabel = New System.Windows.Forms.Label
        Me.Im = New System.Windows.Forms.Button
        Me.mLabel1 = New System.Windows.Forms.Label
        Me.Imm = New System.Windows.Forms.Button
        Me.Icm = New System.Windows.Forms.Button
        Me.Idm = New System.Windows.Forms.Button
        Me.ReadingValueLabel = New System.Windows.Forms.Label
        Me.EyeViewGroup = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ZoomedStafPic = New System.Windows.Forms.PictureBox
        Me.EStafSmallPanel = New System.Windows.Forms.Panel
        Me.EStafSmallPic = New System.Windows.Forms.PictureBox
        Me.StafBackGroundPictureBox = New System.Windows.Forms.PictureBox
        Me.PracticeGroup = New System.Windows.Forms.GroupBox
        Me.InputTextBox = New System.Windows.Forms.TextBox
        Me.TryaValueButton = New System.Windows.Forms.Button
        Me.ShowButton = New System.Windows.Forms.Button
        Me.ResultLabel = New System.Windows.Forms.Label
        Me.mLabel3 = New System.Windows.Forms.Label
        Me.CheckButton = New System.Windows.Forms.Button
        Me.StopMovementCheckBox = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.LearningGroup.SuspendLayout()
        Me.EyeViewGroup.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZoomedStafPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EStafSmallPanel.SuspendLayout()
        CType(Me.EStafSmallPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StafBackGroundPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PracticeGroup.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(782, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel2.Controls.Add(Me.UpsideDownCheckBox)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.PracticeRadio)
        Me.Panel2.Controls.Add(Me.LearnRadio)
        Me.Panel2.Location = New System.Drawing.Point(148, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(606, 24)
        Me.Panel2.TabIndex = 28
        '
        'UpsideDownCheckBox
        '
        Me.UpsideDownCheckBox.AutoSize = True
        Me.UpsideDownCheckBox.Font = New System.Drawing.Font("Segoe Print", 9.75!)
        Me.UpsideDownCheckBox.Location = New System.Drawing.Point(293, -2)
        Me.UpsideDownCheckBox.Name = "UpsideDownCheckBox"
        Me.UpsideDownCheckBox.Size = New System.Drawing.Size(152, 27)
        Me.UpsideDownCheckBox.TabIndex = 19
        Me.UpsideDownCheckBox.Text = "Upside Down Staff"
        Me.UpsideDownCheckBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe Print", 9.75!)
        Me.Label1.Location = New System.Drawing.Point(5, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 23)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Select Mode:"
        '
        'PracticeRadio
        '
        Me.PracticeRadio.AutoSize = True
        Me.PracticeRadio.BackColor = System.Drawing.Color.Transparent
        Me.PracticeRadio.Font = New System.Drawing.Font("Segoe Print", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PracticeRadio.Location = New System.Drawing.Point(104, -3)
        Me.PracticeRadio.Name = "PracticeRadio"
        Me.PracticeRadio.Size = New System.Drawing.Size(83, 27)
        Me.PracticeRadio.TabIndex = 16
        Me.PracticeRadio.TabStop = True
        Me.PracticeRadio.Text = "Practice"
        Me.PracticeRadio.UseVisualStyleBackColor = False
        '
        'LearnRadio
        '
        Me.LearnRadio.AutoSize = True
        Me.LearnRadio.BackColor = System.Drawing.Color.Transparent
        Me.LearnRadio.Font = New System.Drawing.Font("Segoe Print", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LearnRadio.Location = New System.Drawing.Point(193, -3)
        Me.LearnRadio.Name = "LearnRadio"
        Me.LearnRadio.Size = New System.Drawing.Size(87, 27)
        Me.LearnRadio.TabIndex = 17
        Me.LearnRadio.TabStop = True
        Me.LearnRadio.Text = "Learning"
        Me.LearnRadio.UseVisualStyleBackColor = False
        '
        'LearningGroup
        '
        Me.LearningGroup.BackColor = System.Drawing.Color.Transparent
        Me.LearningGroup.Controls.Add(Me.Dm)
        Me.LearningGroup.Controls.Add(Me.Ddm)
        Me.LearningGroup.Controls.Add(Me.Dcm)
        Me.LearningGroup.Controls.Add(Me.Dmm)
        Me.LearningGroup.Controls.Add(Me.mmLabel)
        Me.LearningGroup.Controls.Add(Me.cmLabel)
        Me.LearningGroup.Controls.Add(Me.mLabel2)
        Me.LearningGroup.Controls.Add(Me.dmLabel)
        Me.LearningGroup.Controls.Add(Me.Im)
        Me.LearningGroup.Controls.Add(Me.mLabel1)
        Me.LearningGroup.Controls.Add(Me.Imm)
        Me.LearningGroup.Controls.Add(Me.Icm)
        Me.LearningGroup.Controls.Add(Me.Idm)
        Me.LearningGroup.Controls.Add(Me.ReadingValueLabel)
        Me.LearningGroup.Font = New System.Drawing.Font("Segoe Print", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LearningGroup.Location = New System.Drawing.Point(90, 201)
        Me.LearningGroup.Name = "LearningGroup"
        Me.LearningGroup.Size = New System.Drawing.Size(336, 176)
        Me.LearningGroup.TabIndex = 34
        Me.LearningGroup.TabStop = False
        Me.LearningGroup.Text = "Height ="
        '
        'Dm
        '
        Me.Dm.Font = New System.Drawing.Font("Segoe Script", 8.25!)
        Me.Dm.Location = New System.Drawing.Point(81, 129)
        Me.Dm.Name = "Dm"
        Me.Dm.Size = New System.Drawing.Size(25, 25)
        Me.Dm.TabIndex = 15
        Me.Dm.Text = "-"
        Me.Dm.UseVisualStyleBackColor = True
        '
        'Ddm
        '
        Me.Ddm.Font = New System.Drawing.Font("Segoe Script", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ddm.Location = New System.Drawing.Point(126, 129)
        Me.Ddm.Name = "Ddm"
        Me.Ddm.Size = New System.Drawing.Size(25, 25)
        Me.Ddm.TabIndex = 10
        Me.Ddm.Text = "- dm"
        Me.Ddm.UseVisualStyleBackColor = True
        '
        'Dcm
        '
        Me.Dcm.Font = New System.Drawing.Font("Segoe Script", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dcm.Location = New System.Drawing.Point(163, 129)
        Me.Dcm.Name = "Dcm"
        Me.Dcm.Size = New System.Drawing.Size(25, 25)
        Me.Dcm.TabIndex = 11
        Me.Dcm.Text = "- cm"
        Me.Dcm.UseVisualStyleBackColor = True
        '
        'Dmm
        '
        Me.Dmm.Font = New System.Drawing.Font("Segoe Script", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dmm.Location = New System.Drawing.Point(200, 129)
        Me.Dmm.Name = "Dmm"
        Me.Dmm.Size = New System.Drawing.Size(25, 25)
        Me.Dmm.TabIndex = 12
        Me.Dmm.Text = "- mm"
        Me.Dmm.UseVisualStyleBackColor = True
        '
        'mmLabel
        '
        Me.mmLabel.AutoSize = True
        Me.mmLabel.Font = New System.Drawing.Font("Segoe Print", 10.0!)
        Me.mmLabel.Location = New System.Drawing.Point(196, 152)
        Me.mmLabel.Name = "mmLabel"
        Me.mmLabel.Size = New System.Drawing.Size(38, 24)
        Me.mmLabel.TabIndex = 16
        Me.mmLabel.Text = "mm"
        '
        'cmLabel
        '
        Me.cmLabel.AutoSize = True
        Me.cmLabel.Font = New System.Drawing.Font("Segoe Print", 10.0!)
        Me.cmLabel.Location = New System.Drawing.Point(159, 152)
        Me.cmLabel.Name = "cmLabel"
        Me.cmLabel.Size = New System.Drawing.Size(31, 24)
        Me.cmLabel.TabIndex = 16
        Me.cmLabel.Text = "cm"
        '
        'mLabel2
        '
        Me.mLabel2.AutoSize = True
        Me.mLabel2.Font = New System.Drawing.Font("Segoe Print", 10.0!)
        Me.mLabel2.Location = New System.Drawing.Point(82, 152)
        Me.mLabel2.Name = "mLabel2"
        Me.mLabel2.Size = New System.Drawing.Size(24, 24)
        Me.mLabel2.TabIndex = 16
        Me.mLabel2.Text = "m"
        '
        'dmLabel
        '
        Me.dmLabel.AutoSize = True
        Me.dmLabel.Font = New System.Drawing.Font("Segoe Print", 10.0!)
        Me.dmLabel.Location = New System.Drawing.Point(122, 152)
        Me.dmLabel.Name = "dmLabel"
        Me.dmLabel.Size = New System.Drawing.Size(33, 24)
        Me.dmLabel.TabIndex = 16
        Me.dmLabel.Text = "dm"
        '
        'Im
        '
        Me.Im.Font = New System.Drawing.Font("Segoe Script", 8.25!)
        Me.Im.Location = New System.Drawing.Point(81, 53)
        Me.Im.Name = "Im"
        Me.Im.Size = New System.Drawing.Size(25, 25)
        Me.Im.TabIndex = 14
        Me.Im.Text = "+"
        Me.Im.UseVisualStyleBackColor = True
        '
        'mLabel1
        '
        Me.mLabel1.AutoSize = True
        Me.mLabel1.Font = New System.Drawing.Font("Segoe Print", 20.0!)
        Me.mLabel1.Location = New System.Drawing.Point(239, 86)
        Me.mLabel1.Name = "mLabel1"
        Me.mLabel1.Size = New System.Drawing.Size(48, 47)
        Me.mLabel1.TabIndex = 13
        Me.mLabel1.Text = "m"
        '
        'Imm
        '
        Me.Imm.Font = New System.Drawing.Font("Segoe Script", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Imm.Location = New System.Drawing.Point(200, 53)
        Me.Imm.Name = "Imm"
        Me.Imm.Size = New System.Drawing.Size(25, 25)
        Me.Imm.TabIndex = 9
        Me.Imm.Text = "+ mm"
        Me.Imm.UseVisualStyleBackColor = True
        '
        'Icm
        '
        Me.Icm.Font = New System.Drawing.Font("Segoe Script", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icm.Location = New System.Drawing.Point(163, 53)
        Me.Icm.Name = "Icm"
        Me.Icm.Size = New System.Drawing.Size(25, 25)
        Me.Icm.TabIndex = 3
        Me.Icm.Text = "+ cm"
        Me.Icm.UseVisualStyleBackColor = True
        '
        'Idm
        '
        Me.Idm.Font = New System.Drawing.Font("Segoe Script", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Idm.Location = New System.Drawing.Point(126, 53)
        Me.Idm.Name = "Idm"
        Me.Idm.Size = New System.Drawing.Size(25, 25)
        Me.Idm.TabIndex = 1
        Me.Idm.Text = "+ dm"
        Me.Idm.UseVisualStyleBackColor = True
        '
        'ReadingValueLabel
        '
        Me.ReadingValueLabel.BackColor = System.Drawing.Color.Transparent
        Me.ReadingValueLabel.Font = New System.Drawing.Font("Segoe Print", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReadingValueLabel.Location = New System.Drawing.Point(60, 60)
        Me.ReadingValueLabel.Name = "ReadingValueLabel"
        Me.ReadingValueLabel.Size = New System.Drawing.Size(260, 112)
        Me.ReadingValueLabel.TabIndex = 4
        Me.ReadingValueLabel.Text = "3.000"
        '
        'EyeViewGroup
        '
        Me.EyeViewGroup.BackColor = System.Drawing.Color.Transparent
        Me.EyeViewGroup.Controls.Add(Me.Panel1)
        Me.EyeViewGroup.Font = New System.Drawing.Font("Segoe Print", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EyeViewGroup.Location = New System.Drawing.Point(428, 38)
        Me.EyeViewGroup.Name = "EyeViewGroup"
        Me.EyeViewGroup.Size = New System.Drawing.Size(336, 477)
        Me.EyeViewGroup.TabIndex = 36
        Me.EyeViewGroup.TabStop = False
        Me.EyeViewGroup.Text = "Eye View"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.ZoomedStafPic)
        Me.Panel1.Location = New System.Drawing.Point(19, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 450)
        Me.Panel1.TabIndex = 2
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.LineV
        Me.PictureBox4.Location = New System.Drawing.Point(156, 153)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 150)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.LineHGrey
        Me.PictureBox2.Location = New System.Drawing.Point(77, 225)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 1)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'ZoomedStafPic
        '
        Me.ZoomedStafPic.BackColor = System.Drawing.Color.Transparent
        Me.ZoomedStafPic.Image = My.Resources.Resources._3_Meter_Staff1
        Me.ZoomedStafPic.Location = New System.Drawing.Point(0, 226)
        Me.ZoomedStafPic.Name = "ZoomedStafPic"
        Me.ZoomedStafPic.Size = New System.Drawing.Size(300, 9000)
        Me.ZoomedStafPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.ZoomedStafPic.TabIndex = 0
        Me.ZoomedStafPic.TabStop = False
        '
        'EStafSmallPanel
        '
        Me.EStafSmallPanel.BackColor = System.Drawing.Color.SkyBlue
        Me.EStafSmallPanel.Controls.Add(Me.EStafSmallPic)
        Me.EStafSmallPanel.Controls.Add(Me.StafBackGroundPictureBox)
        Me.EStafSmallPanel.Location = New System.Drawing.Point(18, -23)
        Me.EStafSmallPanel.Name = "EStafSmallPanel"
        Me.EStafSmallPanel.Size = New System.Drawing.Size(66, 600)
        Me.EStafSmallPanel.TabIndex = 32
        '
        'EStafSmallPic
        '
        Me.EStafSmallPic.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.EStafSmallPic.Image = My.Resources.Resources._3_Meter_Staff__Small_10__to_1_1
        Me.EStafSmallPic.Location = New System.Drawing.Point(18, 300)
        Me.EStafSmallPic.Name = "EStafSmallPic"
        Me.EStafSmallPic.Size = New System.Drawing.Size(30, 900)
        Me.EStafSmallPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.EStafSmallPic.TabIndex = 0
        Me.EStafSmallPic.TabStop = False
        '
        'StafBackGroundPictureBox
        '
        Me.StafBackGroundPictureBox.Image = My.Resources.Resources.Ground1
        Me.StafBackGroundPictureBox.Location = New System.Drawing.Point(-100, 123)
        Me.StafBackGroundPictureBox.Name = "StafBackGroundPictureBox"
        Me.StafBackGroundPictureBox.Size = New System.Drawing.Size(196, 440)
        Me.StafBackGroundPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.StafBackGroundPictureBox.TabIndex = 27
        Me.StafBackGroundPictureBox.TabStop = False
        '
        'PracticeGroup
        '
        Me.PracticeGroup.BackColor = System.Drawing.Color.Transparent
        Me.PracticeGroup.Controls.Add(Me.InputTextBox)
        Me.PracticeGroup.Controls.Add(Me.TryaValueButton)
        Me.PracticeGroup.Controls.Add(Me.ShowButton)
        Me.PracticeGroup.Controls.Add(Me.ResultLabel)
        Me.PracticeGroup.Controls.Add(Me.mLabel3)
        Me.PracticeGroup.Controls.Add(Me.CheckButton)
        Me.PracticeGroup.Font = New System.Drawing.Font("Segoe Print", 24.0!)
        Me.PracticeGroup.Location = New System.Drawing.Point(90, 21)
        Me.PracticeGroup.Name = "PracticeGroup"
        Me.PracticeGroup.Size = New System.Drawing.Size(336, 176)
        Me.PracticeGroup.TabIndex = 35
        Me.PracticeGroup.TabStop = False
        Me.PracticeGroup.Text = "Height = ?.???"
        '
        'InputTextBox
        '
        Me.InputTextBox.Font = New System.Drawing.Font("Segoe Print", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox.Location = New System.Drawing.Point(24, 50)
        Me.InputTextBox.MaxLength = 5
        Me.InputTextBox.Name = "InputTextBox"
        Me.InputTextBox.Size = New System.Drawing.Size(178, 92)
        Me.InputTextBox.TabIndex = 4
        Me.InputTextBox.Text = "0.000"
        '
        'TryaValueButton
        '
        Me.TryaValueButton.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TryaValueButton.Location = New System.Drawing.Point(245, 112)
        Me.TryaValueButton.Name = "TryaValueButton"
        Me.TryaValueButton.Size = New System.Drawing.Size(85, 28)
        Me.TryaValueButton.TabIndex = 3
        Me.TryaValueButton.Text = "Try a Value"
        Me.TryaValueButton.UseVisualStyleBackColor = True
        '
        'ShowButton
        '
        Me.ShowButton.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowButton.Location = New System.Drawing.Point(245, 81)
        Me.ShowButton.Name = "ShowButton"
        Me.ShowButton.Size = New System.Drawing.Size(85, 28)
        Me.ShowButton.TabIndex = 2
        Me.ShowButton.Text = "Show"
        Me.ShowButton.UseVisualStyleBackColor = True
        '
        'ResultLabel
        '
        Me.ResultLabel.Font = New System.Drawing.Font("Segoe Print", 19.0!)
        Me.ResultLabel.Location = New System.Drawing.Point(6, 132)
        Me.ResultLabel.Name = "ResultLabel"
        Me.ResultLabel.Size = New System.Drawing.Size(298, 49)
        Me.ResultLabel.TabIndex = 14
        Me.ResultLabel.Text = "Right!, Exact= 0.000"
        Me.ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mLabel3
        '
        Me.mLabel3.AutoSize = True
        Me.mLabel3.Font = New System.Drawing.Font("Segoe Print", 20.0!)
        Me.mLabel3.Location = New System.Drawing.Point(199, 79)
        Me.mLabel3.Name = "mLabel3"
        Me.mLabel3.Size = New System.Drawing.Size(48, 47)
        Me.mLabel3.TabIndex = 13
        Me.mLabel3.Text = "m"
        '
        'CheckButton
        '
        Me.CheckButton.Font = New System.Drawing.Font("Segoe Print", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckButton.Location = New System.Drawing.Point(245, 50)
        Me.CheckButton.Name = "CheckButton"
        Me.CheckButton.Size = New System.Drawing.Size(85, 28)
        Me.CheckButton.TabIndex = 1
        Me.CheckButton.Text = "Check"
        Me.CheckButton.UseVisualStyleBackColor = True
        '
        'StopMovementCheckBox
        '
        Me.StopMovementCheckBox.AutoSize = True
        Me.StopMovementCheckBox.Font = New System.Drawing.Font("Segoe Print", 9.75!)
        Me.StopMovementCheckBox.Location = New System.Drawing.Point(533, 513)
        Me.StopMovementCheckBox.Name = "StopMovementCheckBox"
        Me.StopMovementCheckBox.Size = New System.Drawing.Size(131, 27)
        Me.StopMovementCheckBox.TabIndex = 33
        Me.StopMovementCheckBox.Text = "Stop Movement"
        Me.StopMovementCheckBox.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Level1
        Me.PictureBox1.Location = New System.Drawing.Point(108, 179)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 400)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(782, 556)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.LearningGroup)
        Me.Controls.Add(Me.EyeViewGroup)
        Me.Controls.Add(Me.EStafSmallPanel)
        Me.Controls.Add(Me.PracticeGroup)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.StopMovementCheckBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Level E Staff Simulator"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.LearningGroup.ResumeLayout(False)
        Me.LearningGroup.PerformLayout()
        Me.EyeViewGroup.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZoomedStafPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EStafSmallPanel.ResumeLayout(False)
        Me.EStafSmallPanel.PerformLayout()
        CType(Me.EStafSmallPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StafBackGroundPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PracticeGroup.ResumeLayout(False)
        Me.PracticeGroup.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UpsideDownCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PracticeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LearnRadio As System.Windows.Forms.RadioButton
    Friend WithEvents EStafSmallPic As System.Windows.Forms.PictureBox
    Friend WithEvents LearningGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Dm As System.Windows.Forms.Button
    Friend WithEvents Ddm As System.Windows.Forms.Button
    Friend WithEvents Dcm As System.Windows.Forms.Button
    Friend WithEvents Dmm As System.Windows.Forms.Button
    Friend WithEvents mmLabel As System.Windows.Forms.Label
    Friend WithEvents cmLabel As System.Windows.Forms.Label
    Friend WithEvents mLabel2 As System.Windows.Forms.Label
    Friend WithEvents dmLabel As System.Windows.Forms.Label
    Friend WithEvents Im As System.Windows.Forms.Button
    Friend WithEvents mLabel1 As System.Windows.Forms.Label
    Friend WithEvents Imm As System.Windows.Forms.Button
    Friend WithEvents Icm As System.Windows.Forms.Button
    Friend WithEvents Idm As System.Windows.Forms.Button
    Friend WithEvents ReadingValueLabel As System.Windows.Forms.Label
    Friend WithEvents EyeViewGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ZoomedStafPic As System.Windows.Forms.PictureBox
    Friend WithEvents EStafSmallPanel As System.Windows.Forms.Panel
    Friend WithEvents StafBackGroundPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PracticeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TryaValueButton As System.Windows.Forms.Button
    Friend WithEvents ShowButton As System.Windows.Forms.Button
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents mLabel3 As System.Windows.Forms.Label
    Friend WithEvents CheckButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents StopMovementCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
