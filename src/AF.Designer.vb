<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AF
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Basic Information")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General Settings")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tones")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Button")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("General Settings", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zone")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Scan")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Analog Channel")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Digital Channel")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Channels", New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode9})
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Digital Settings")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Digital Contacts")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rx Group List")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Voice Encryption")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Message")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Digital Emergency")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Record")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Digital Services", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17})
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("R8", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode5, TreeNode6, TreeNode7, TreeNode10, TreeNode18})
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseOTHERMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Close4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModelMenuitem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TModel0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TModel1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TModel2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Setting = New System.Windows.Forms.ToolStripMenuItem()
        Me.LChinese = New System.Windows.Forms.ToolStripMenuItem()
        Me.LEnglish = New System.Windows.Forms.ToolStripMenuItem()
        Me.L韩文 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripCOM = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuProg = New System.Windows.Forms.ToolStripMenuItem()
        Me.R读频 = New System.Windows.Forms.ToolStripMenuItem()
        Me.W写频 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ISPMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClockMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.HELPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuItemAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.NewToolStrip = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip读频 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip写频 = New System.Windows.Forms.ToolStripButton()
        Me.Toolchinese = New System.Windows.Forms.ToolStripButton()
        Me.ToolEnglish = New System.Windows.Forms.ToolStripButton()
        Me.ToolRunMess = New System.Windows.Forms.ToolStripButton()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ModelMenuitem, Me.Setting, Me.MenuProg, Me.ToolMenu, Me.HelpMenu})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1280, 25)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.CloseOTHERMenuItem, Me.Close4ToolStripMenuItem})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(39, 21)
        Me.FileMenu.Text = "File"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripTextBox1.Text = "New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'CloseOTHERMenuItem
        '
        Me.CloseOTHERMenuItem.Name = "CloseOTHERMenuItem"
        Me.CloseOTHERMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CloseOTHERMenuItem.Text = "Close Other Form"
        '
        'Close4ToolStripMenuItem
        '
        Me.Close4ToolStripMenuItem.Name = "Close4ToolStripMenuItem"
        Me.Close4ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Close4ToolStripMenuItem.Text = "Close All Form"
        '
        'ModelMenuitem
        '
        Me.ModelMenuitem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TModel0, Me.TModel1, Me.TModel2})
        Me.ModelMenuitem.Name = "ModelMenuitem"
        Me.ModelMenuitem.Size = New System.Drawing.Size(54, 21)
        Me.ModelMenuitem.Text = "Model"
        '
        'TModel0
        '
        Me.TModel0.Name = "TModel0"
        Me.TModel0.Size = New System.Drawing.Size(180, 22)
        Me.TModel0.Text = "R2"
        '
        'TModel1
        '
        Me.TModel1.Name = "TModel1"
        Me.TModel1.Size = New System.Drawing.Size(180, 22)
        Me.TModel1.Text = "R7"
        '
        'TModel2
        '
        Me.TModel2.Name = "TModel2"
        Me.TModel2.Size = New System.Drawing.Size(180, 22)
        Me.TModel2.Text = "R8"
        '
        'Setting
        '
        Me.Setting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LChinese, Me.LEnglish, Me.L韩文, Me.ToolStripCOM})
        Me.Setting.Name = "Setting"
        Me.Setting.Size = New System.Drawing.Size(60, 21)
        Me.Setting.Text = "Setting"
        '
        'LChinese
        '
        Me.LChinese.Name = "LChinese"
        Me.LChinese.Size = New System.Drawing.Size(200, 22)
        Me.LChinese.Text = "中文"
        '
        'LEnglish
        '
        Me.LEnglish.Name = "LEnglish"
        Me.LEnglish.Size = New System.Drawing.Size(200, 22)
        Me.LEnglish.Text = "English"
        '
        'L韩文
        '
        Me.L韩文.Name = "L韩文"
        Me.L韩文.Size = New System.Drawing.Size(200, 22)
        Me.L韩文.Text = "Korean"
        '
        'ToolStripCOM
        '
        Me.ToolStripCOM.Name = "ToolStripCOM"
        Me.ToolStripCOM.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripCOM.Text = "Communication Port"
        '
        'MenuProg
        '
        Me.MenuProg.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.R读频, Me.W写频})
        Me.MenuProg.Name = "MenuProg"
        Me.MenuProg.Size = New System.Drawing.Size(66, 21)
        Me.MenuProg.Text = "Program"
        '
        'R读频
        '
        Me.R读频.Name = "R读频"
        Me.R读频.Size = New System.Drawing.Size(220, 22)
        Me.R读频.Text = "Read Data From Radio"
        '
        'W写频
        '
        Me.W写频.Name = "W写频"
        Me.W写频.Size = New System.Drawing.Size(220, 22)
        Me.W写频.Text = "Write Data To Radio"
        '
        'ToolMenu
        '
        Me.ToolMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ISPMenu, Me.ClockMenu})
        Me.ToolMenu.Name = "ToolMenu"
        Me.ToolMenu.Size = New System.Drawing.Size(52, 21)
        Me.ToolMenu.Text = "Tools"
        '
        'ISPMenu
        '
        Me.ISPMenu.Name = "ISPMenu"
        Me.ISPMenu.Size = New System.Drawing.Size(220, 22)
        Me.ISPMenu.Text = "Firmware Upgrade"
        '
        'ClockMenu
        '
        Me.ClockMenu.Name = "ClockMenu"
        Me.ClockMenu.Size = New System.Drawing.Size(220, 22)
        Me.ClockMenu.Text = "Clock Synchronization"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HELPToolStripMenuItem, Me.MenuItemAbout})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(55, 21)
        Me.HelpMenu.Text = "About"
        '
        'HELPToolStripMenuItem
        '
        Me.HELPToolStripMenuItem.Name = "HELPToolStripMenuItem"
        Me.HELPToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HELPToolStripMenuItem.Text = "Help"
        '
        'MenuItemAbout
        '
        Me.MenuItemAbout.Name = "MenuItemAbout"
        Me.MenuItemAbout.Size = New System.Drawing.Size(180, 22)
        Me.MenuItemAbout.Text = "About.."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStrip, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStrip读频, Me.ToolStrip写频, Me.Toolchinese, Me.ToolEnglish, Me.ToolRunMess})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1280, 25)
        Me.ToolStrip1.TabIndex = 1
        '
        'NewToolStrip
        '
        Me.NewToolStrip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NewToolStrip.Name = "NewToolStrip"
        Me.NewToolStrip.Size = New System.Drawing.Size(36, 22)
        Me.NewToolStrip.Text = "New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(40, 22)
        Me.OpenToolStripButton.Text = "Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(38, 22)
        Me.SaveToolStripButton.Text = "Save"
        '
        'ToolStrip读频
        '
        Me.ToolStrip读频.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip读频.Name = "ToolStrip读频"
        Me.ToolStrip读频.Size = New System.Drawing.Size(140, 22)
        Me.ToolStrip读频.Text = "Read Data From Radio"
        '
        'ToolStrip写频
        '
        Me.ToolStrip写频.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip写频.Name = "ToolStrip写频"
        Me.ToolStrip写频.Size = New System.Drawing.Size(130, 22)
        Me.ToolStrip写频.Text = "Write Data To Radio"
        '
        'Toolchinese
        '
        Me.Toolchinese.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Toolchinese.Name = "Toolchinese"
        Me.Toolchinese.Size = New System.Drawing.Size(36, 22)
        Me.Toolchinese.Text = "中文"
        '
        'ToolEnglish
        '
        Me.ToolEnglish.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolEnglish.Name = "ToolEnglish"
        Me.ToolEnglish.Size = New System.Drawing.Size(52, 22)
        Me.ToolEnglish.Text = "English"
        '
        'ToolRunMess
        '
        Me.ToolRunMess.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolRunMess.Name = "ToolRunMess"
        Me.ToolRunMess.Size = New System.Drawing.Size(90, 22)
        Me.ToolRunMess.Text = "Run Messages"
        Me.ToolRunMess.Visible = False
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView1.Location = New System.Drawing.Point(0, 50)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "NodeBasic"
        TreeNode1.Text = "Basic Information"
        TreeNode2.Name = "NodeGeneralSettings"
        TreeNode2.Text = "General Settings"
        TreeNode3.Name = "NodeTones"
        TreeNode3.Text = "Tones"
        TreeNode4.Name = "NodeButton"
        TreeNode4.Text = "Button"
        TreeNode5.Name = "NodeGeneral"
        TreeNode5.Text = "General Settings"
        TreeNode6.Name = "NodeZone"
        TreeNode6.Text = "Zone"
        TreeNode7.Name = "NodeScan"
        TreeNode7.Text = "Scan"
        TreeNode8.Name = "NodeAnalogChannel"
        TreeNode8.Text = "Analog Channel"
        TreeNode9.Name = "NodeDigitalChannel"
        TreeNode9.Text = "Digital Channel"
        TreeNode10.Name = "NodeChannels"
        TreeNode10.Text = "Channels"
        TreeNode11.Name = "NodeDigitalSettings"
        TreeNode11.Text = "Digital Settings"
        TreeNode12.Name = "NodeDigitalContacts"
        TreeNode12.Text = "Digital Contacts"
        TreeNode13.Name = "NodeRxGroupList"
        TreeNode13.Text = "Rx Group List"
        TreeNode14.Name = "NodeVoiceEncryption"
        TreeNode14.Text = "Voice Encryption"
        TreeNode15.Name = "NodeMessage"
        TreeNode15.Text = "Message"
        TreeNode16.Name = "NodeDigitalEmergency"
        TreeNode16.Text = "Digital Emergency"
        TreeNode17.Name = "NodeRecord"
        TreeNode17.Text = "Record"
        TreeNode18.Name = "NodeDigitalServices"
        TreeNode18.Text = "Digital Services"
        TreeNode19.Name = "NodeRoot"
        TreeNode19.Text = "R8"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode19})
        Me.TreeView1.Size = New System.Drawing.Size(200, 850)
        Me.TreeView1.TabIndex = 2
        '
        'AF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1200, 800)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "AF"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "R8"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseOTHERMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Close4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModelMenuitem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TModel0 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TModel1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TModel2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Setting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LChinese As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LEnglish As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents L韩文 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripCOM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuProg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents R读频 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents W写频 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ISPMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClockMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HELPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStrip As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip读频 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip写频 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Toolchinese As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolEnglish As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolRunMess As System.Windows.Forms.ToolStripButton
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
End Class
