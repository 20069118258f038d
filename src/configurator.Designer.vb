Partial Class configurator
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(configurator))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.grpClient = New System.Windows.Forms.GroupBox()
        Me.btn_Client_Down = New System.Windows.Forms.Button()
        Me.btn_Client_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Client = New System.Windows.Forms.Button()
        Me.txt_Client = New System.Windows.Forms.TextBox()
        Me.lst_Client = New System.Windows.Forms.ListBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btn_Farm_Down = New System.Windows.Forms.Button()
        Me.btn_Farm_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Farm = New System.Windows.Forms.Button()
        Me.txt_Farm = New System.Windows.Forms.TextBox()
        Me.lst_Farm = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btn_Field_Down = New System.Windows.Forms.Button()
        Me.btn_Field_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Field = New System.Windows.Forms.Button()
        Me.txt_Field = New System.Windows.Forms.TextBox()
        Me.lst_Field = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btn_Event_Down = New System.Windows.Forms.Button()
        Me.btn_Event_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Event = New System.Windows.Forms.Button()
        Me.txt_Event = New System.Windows.Forms.TextBox()
        Me.lst_Event = New System.Windows.Forms.ListBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnLoad = New System.Windows.Forms.Button()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_SkyConditions_Down = New System.Windows.Forms.Button()
        Me.btn_SkyConditions_Up = New System.Windows.Forms.Button()
        Me.btn_Add_SkyConditions = New System.Windows.Forms.Button()
        Me.btn_WindDir_Down = New System.Windows.Forms.Button()
        Me.btn_WindDir_Up = New System.Windows.Forms.Button()
        Me.btn_Add_WindDir = New System.Windows.Forms.Button()
        Me.lst_WindDir = New System.Windows.Forms.ListBox()
        Me.btn_SoilConditions_Down = New System.Windows.Forms.Button()
        Me.btn_SoilConditions_Up = New System.Windows.Forms.Button()
        Me.btn_Add_SoilConditions = New System.Windows.Forms.Button()
        Me.btn_SoilType_Down = New System.Windows.Forms.Button()
        Me.btn_SoilType_Up = New System.Windows.Forms.Button()
        Me.btn_Add_SoilType = New System.Windows.Forms.Button()
        Me.btn_Custom2_Down = New System.Windows.Forms.Button()
        Me.btn_Custom2_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Custom2 = New System.Windows.Forms.Button()
        Me.lst_Custom2 = New System.Windows.Forms.ListBox()
        Me.btn_Custom1_Down = New System.Windows.Forms.Button()
        Me.btn_Custom1_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Custom1 = New System.Windows.Forms.Button()
        Me.lst_Custom1 = New System.Windows.Forms.ListBox()
        Me.btn_Custom3_Down = New System.Windows.Forms.Button()
        Me.btn_Custom3_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Custom3 = New System.Windows.Forms.Button()
        Me.lst_Custom3 = New System.Windows.Forms.ListBox()
        Me.btn_Custom4_Down = New System.Windows.Forms.Button()
        Me.btn_Custom4_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Custom4 = New System.Windows.Forms.Button()
        Me.lst_Custom4 = New System.Windows.Forms.ListBox()
        Me.lst_SkyConditions = New System.Windows.Forms.ListBox()
        Me.lst_SoilConditions = New System.Windows.Forms.ListBox()
        Me.lst_SoilType = New System.Windows.Forms.ListBox()
        Me.btn_AppMaterial_Down = New System.Windows.Forms.Button()
        Me.btn_AppMaterial_Up = New System.Windows.Forms.Button()
        Me.btn_Add_AppMaterial = New System.Windows.Forms.Button()
        Me.lst_AppMaterial = New System.Windows.Forms.ListBox()
        Me.btn_AppMethod_Down = New System.Windows.Forms.Button()
        Me.btn_AppMethod_Up = New System.Windows.Forms.Button()
        Me.btn_Add_AppMethod = New System.Windows.Forms.Button()
        Me.lst_AppMethod = New System.Windows.Forms.ListBox()
        Me.btn_Crop_Down = New System.Windows.Forms.Button()
        Me.btn_Crop_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Crop = New System.Windows.Forms.Button()
        Me.lst_Crop = New System.Windows.Forms.ListBox()
        Me.btn_TargetPests_Down = New System.Windows.Forms.Button()
        Me.btn_TargetPests_Up = New System.Windows.Forms.Button()
        Me.btn_Add_TargetPests = New System.Windows.Forms.Button()
        Me.lst_TargetPests = New System.Windows.Forms.ListBox()
        Me.btn_EPA_Down = New System.Windows.Forms.Button()
        Me.btn_EPA_Up = New System.Windows.Forms.Button()
        Me.btn_Add_EPA = New System.Windows.Forms.Button()
        Me.lst_EPA = New System.Windows.Forms.ListBox()
        Me.btn_Operator_Down = New System.Windows.Forms.Button()
        Me.btn_Operator_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Operator = New System.Windows.Forms.Button()
        Me.lst_Operator = New System.Windows.Forms.ListBox()
        Me.btn_HarvestYear_Down = New System.Windows.Forms.Button()
        Me.btn_HarvestYear_Up = New System.Windows.Forms.Button()
        Me.btn_Add_HarvestYear = New System.Windows.Forms.Button()
        Me.lst_HarvestYear = New System.Windows.Forms.ListBox()
        Me.btn_FarmLocation_Down = New System.Windows.Forms.Button()
        Me.btn_FarmLocation_Up = New System.Windows.Forms.Button()
        Me.btn_Add_FarmLocation = New System.Windows.Forms.Button()
        Me.lst_FarmLocation = New System.Windows.Forms.ListBox()
        Me.btn_Vehicle_Down = New System.Windows.Forms.Button()
        Me.btn_Vehicle_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Vehicle = New System.Windows.Forms.Button()
        Me.lst_Vehicle = New System.Windows.Forms.ListBox()
        Me.btn_Implement_Down = New System.Windows.Forms.Button()
        Me.btn_Implement_Up = New System.Windows.Forms.Button()
        Me.btn_Add_Implement = New System.Windows.Forms.Button()
        Me.lst_Implement = New System.Windows.Forms.ListBox()
        Me.btnDummy = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabTabs = New System.Windows.Forms.TabControl()
        Me.tabCFFE = New System.Windows.Forms.TabPage()
        Me.tabTab2 = New System.Windows.Forms.TabPage()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.txt_Vehicle = New System.Windows.Forms.TextBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.txt_Implement = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.txt_EPA = New System.Windows.Forms.TextBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.txt_Operator = New System.Windows.Forms.TextBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.txt_HarvestYear = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.txt_FarmLocation = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.tabTab3 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txt_SkyConditions = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txt_WindDir = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txt_SoilConditions = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txt_SoilType = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tabTab4 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.txt_AppMaterial = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.txt_AppMethod = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.txt_Crop = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.txt_TargetPests = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.tabTab5 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.txt_Custom2 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txt_Custom1 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.txt_Custom3 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.txt_Custom4 = New System.Windows.Forms.TextBox()
        Me.rad250 = New System.Windows.Forms.RadioButton()
        Me.rad500 = New System.Windows.Forms.RadioButton()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.grpClient.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTabs.SuspendLayout()
        Me.tabCFFE.SuspendLayout()
        Me.tabTab2.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTab3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTab4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTab5.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(701, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOpen, Me.mnuSave, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "File"
        '
        'mnuOpen
        '
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.Size = New System.Drawing.Size(121, 22)
        Me.mnuOpen.Text = "Load..."
        '
        'mnuSave
        '
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.Size = New System.Drawing.Size(121, 22)
        Me.mnuSave.Text = "Save..."
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(121, 22)
        Me.mnuExit.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpAbout})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(126, 22)
        Me.mnuHelpAbout.Text = "About..."
        '
        'dlgOpen
        '
        Me.dlgOpen.Filter = "EZ-Guide 500 Config File | *_ezg_profile.cfg"
        '
        'grpClient
        '
        Me.grpClient.Controls.Add(Me.btn_Client_Down)
        Me.grpClient.Controls.Add(Me.btn_Client_Up)
        Me.grpClient.Controls.Add(Me.btn_Add_Client)
        Me.grpClient.Controls.Add(Me.txt_Client)
        Me.grpClient.Controls.Add(Me.lst_Client)
        Me.grpClient.Location = New System.Drawing.Point(9, 16)
        Me.grpClient.Name = "grpClient"
        Me.grpClient.Size = New System.Drawing.Size(335, 194)
        Me.grpClient.TabIndex = 1
        Me.grpClient.TabStop = False
        Me.grpClient.Text = "Clients:"
        '
        'btn_Client_Down
        '
        Me.btn_Client_Down.Image = CType(resources.GetObject("btn_Client_Down.Image"), System.Drawing.Image)
        Me.btn_Client_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Client_Down.Name = "btn_Client_Down"
        Me.btn_Client_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Client_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Client_Down, "Move selected client down")
        Me.btn_Client_Down.UseVisualStyleBackColor = True
        '
        'btn_Client_Up
        '
        Me.btn_Client_Up.Image = CType(resources.GetObject("btn_Client_Up.Image"), System.Drawing.Image)
        Me.btn_Client_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Client_Up.Name = "btn_Client_Up"
        Me.btn_Client_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Client_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Client_Up, "Move selected client up")
        Me.btn_Client_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Client
        '
        Me.btn_Add_Client.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Client.Name = "btn_Add_Client"
        Me.btn_Add_Client.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Client.TabIndex = 3
        Me.btn_Add_Client.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Client, "Add a new client (maximum 20)")
        Me.btn_Add_Client.UseVisualStyleBackColor = True
        '
        'txt_Client
        '
        Me.txt_Client.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Client.Location = New System.Drawing.Point(6, 168)
        Me.txt_Client.MaxLength = 30
        Me.txt_Client.Name = "txt_Client"
        Me.txt_Client.Size = New System.Drawing.Size(236, 20)
        Me.txt_Client.TabIndex = 1
        '
        'lst_Client
        '
        Me.lst_Client.FormattingEnabled = True
        Me.lst_Client.Location = New System.Drawing.Point(6, 19)
        Me.lst_Client.Name = "lst_Client"
        Me.lst_Client.Size = New System.Drawing.Size(236, 134)
        Me.lst_Client.TabIndex = 0
        Me.lst_Client.Tag = "User"
        Me.ToolTip1.SetToolTip(Me.lst_Client, "Double-click an item to remove it")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btn_Farm_Down)
        Me.GroupBox1.Controls.Add(Me.btn_Farm_Up)
        Me.GroupBox1.Controls.Add(Me.btn_Add_Farm)
        Me.GroupBox1.Controls.Add(Me.txt_Farm)
        Me.GroupBox1.Controls.Add(Me.lst_Farm)
        Me.GroupBox1.Location = New System.Drawing.Point(350, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Farms:"
        '
        'btn_Farm_Down
        '
        Me.btn_Farm_Down.Image = CType(resources.GetObject("btn_Farm_Down.Image"), System.Drawing.Image)
        Me.btn_Farm_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Farm_Down.Name = "btn_Farm_Down"
        Me.btn_Farm_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Farm_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Farm_Down, "Move selected farm down")
        Me.btn_Farm_Down.UseVisualStyleBackColor = True
        '
        'btn_Farm_Up
        '
        Me.btn_Farm_Up.Image = CType(resources.GetObject("btn_Farm_Up.Image"), System.Drawing.Image)
        Me.btn_Farm_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Farm_Up.Name = "btn_Farm_Up"
        Me.btn_Farm_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Farm_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Farm_Up, "Move selected farm up")
        Me.btn_Farm_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Farm
        '
        Me.btn_Add_Farm.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Farm.Name = "btn_Add_Farm"
        Me.btn_Add_Farm.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Farm.TabIndex = 3
        Me.btn_Add_Farm.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Farm, "Add a new farm (maximum 20)")
        Me.btn_Add_Farm.UseVisualStyleBackColor = True
        '
        'txt_Farm
        '
        Me.txt_Farm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Farm.Location = New System.Drawing.Point(6, 168)
        Me.txt_Farm.MaxLength = 30
        Me.txt_Farm.Name = "txt_Farm"
        Me.txt_Farm.Size = New System.Drawing.Size(236, 20)
        Me.txt_Farm.TabIndex = 1
        '
        'lst_Farm
        '
        Me.lst_Farm.FormattingEnabled = True
        Me.lst_Farm.Location = New System.Drawing.Point(6, 19)
        Me.lst_Farm.Name = "lst_Farm"
        Me.lst_Farm.Size = New System.Drawing.Size(236, 134)
        Me.lst_Farm.TabIndex = 0
        Me.lst_Farm.Tag = "User"
        Me.ToolTip1.SetToolTip(Me.lst_Farm, "Double-click an item to remove it")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_Field_Down)
        Me.GroupBox2.Controls.Add(Me.btn_Field_Up)
        Me.GroupBox2.Controls.Add(Me.btn_Add_Field)
        Me.GroupBox2.Controls.Add(Me.txt_Field)
        Me.GroupBox2.Controls.Add(Me.lst_Field)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fields:"
        '
        'btn_Field_Down
        '
        Me.btn_Field_Down.Image = CType(resources.GetObject("btn_Field_Down.Image"), System.Drawing.Image)
        Me.btn_Field_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Field_Down.Name = "btn_Field_Down"
        Me.btn_Field_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Field_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Field_Down, "Move selected field down")
        Me.btn_Field_Down.UseVisualStyleBackColor = True
        '
        'btn_Field_Up
        '
        Me.btn_Field_Up.Image = CType(resources.GetObject("btn_Field_Up.Image"), System.Drawing.Image)
        Me.btn_Field_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Field_Up.Name = "btn_Field_Up"
        Me.btn_Field_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Field_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Field_Up, "Move selected field up")
        Me.btn_Field_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Field
        '
        Me.btn_Add_Field.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Field.Name = "btn_Add_Field"
        Me.btn_Add_Field.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Field.TabIndex = 3
        Me.btn_Add_Field.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Field, "Add a new field (maximum 60)")
        Me.btn_Add_Field.UseVisualStyleBackColor = True
        '
        'txt_Field
        '
        Me.txt_Field.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Field.Location = New System.Drawing.Point(6, 168)
        Me.txt_Field.MaxLength = 30
        Me.txt_Field.Name = "txt_Field"
        Me.txt_Field.Size = New System.Drawing.Size(236, 20)
        Me.txt_Field.TabIndex = 1
        '
        'lst_Field
        '
        Me.lst_Field.FormattingEnabled = True
        Me.lst_Field.Location = New System.Drawing.Point(6, 19)
        Me.lst_Field.Name = "lst_Field"
        Me.lst_Field.Size = New System.Drawing.Size(236, 134)
        Me.lst_Field.TabIndex = 0
        Me.lst_Field.Tag = "User"
        Me.ToolTip1.SetToolTip(Me.lst_Field, "Double-click an item to remove it")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btn_Event_Down)
        Me.GroupBox3.Controls.Add(Me.btn_Event_Up)
        Me.GroupBox3.Controls.Add(Me.btn_Add_Event)
        Me.GroupBox3.Controls.Add(Me.txt_Event)
        Me.GroupBox3.Controls.Add(Me.lst_Event)
        Me.GroupBox3.Location = New System.Drawing.Point(350, 216)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Events:"
        '
        'btn_Event_Down
        '
        Me.btn_Event_Down.Image = CType(resources.GetObject("btn_Event_Down.Image"), System.Drawing.Image)
        Me.btn_Event_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Event_Down.Name = "btn_Event_Down"
        Me.btn_Event_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Event_Down.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btn_Event_Down, "Move selected event down")
        Me.btn_Event_Down.UseVisualStyleBackColor = True
        '
        'btn_Event_Up
        '
        Me.btn_Event_Up.Image = CType(resources.GetObject("btn_Event_Up.Image"), System.Drawing.Image)
        Me.btn_Event_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Event_Up.Name = "btn_Event_Up"
        Me.btn_Event_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Event_Up.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btn_Event_Up, "Move selected event up")
        Me.btn_Event_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Event
        '
        Me.btn_Add_Event.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Event.Name = "btn_Add_Event"
        Me.btn_Add_Event.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Event.TabIndex = 3
        Me.btn_Add_Event.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Event, "Add a new event (maximum 20)")
        Me.btn_Add_Event.UseVisualStyleBackColor = True
        '
        'txt_Event
        '
        Me.txt_Event.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Event.Location = New System.Drawing.Point(6, 168)
        Me.txt_Event.MaxLength = 30
        Me.txt_Event.Name = "txt_Event"
        Me.txt_Event.Size = New System.Drawing.Size(236, 20)
        Me.txt_Event.TabIndex = 1
        '
        'lst_Event
        '
        Me.lst_Event.FormattingEnabled = True
        Me.lst_Event.Location = New System.Drawing.Point(6, 19)
        Me.lst_Event.Name = "lst_Event"
        Me.lst_Event.Size = New System.Drawing.Size(236, 134)
        Me.lst_Event.TabIndex = 0
        Me.lst_Event.Tag = "User"
        Me.ToolTip1.SetToolTip(Me.lst_Event, "Double-click an item to remove it")
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(622, 523)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save..."
        Me.ToolTip1.SetToolTip(Me.btnSave, "Save the current names configuration")
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(541, 523)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 6
        Me.btnLoad.Text = "Load..."
        Me.ToolTip1.SetToolTip(Me.btnLoad, "Load an existing names configuration for editing")
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'dlgSave
        '
        Me.dlgSave.Filter = "EZ-Guide 500 Config File | *_ezg_profile.cfg"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 420)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(49, 43)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'btn_SkyConditions_Down
        '
        Me.btn_SkyConditions_Down.Image = CType(resources.GetObject("btn_SkyConditions_Down.Image"), System.Drawing.Image)
        Me.btn_SkyConditions_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_SkyConditions_Down.Name = "btn_SkyConditions_Down"
        Me.btn_SkyConditions_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_SkyConditions_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_SkyConditions_Down, "Move selected farm down")
        Me.btn_SkyConditions_Down.UseVisualStyleBackColor = True
        '
        'btn_SkyConditions_Up
        '
        Me.btn_SkyConditions_Up.Image = CType(resources.GetObject("btn_SkyConditions_Up.Image"), System.Drawing.Image)
        Me.btn_SkyConditions_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_SkyConditions_Up.Name = "btn_SkyConditions_Up"
        Me.btn_SkyConditions_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_SkyConditions_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_SkyConditions_Up, "Move selected farm up")
        Me.btn_SkyConditions_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_SkyConditions
        '
        Me.btn_Add_SkyConditions.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_SkyConditions.Name = "btn_Add_SkyConditions"
        Me.btn_Add_SkyConditions.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_SkyConditions.TabIndex = 3
        Me.btn_Add_SkyConditions.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_SkyConditions, "Add a new farm (maximum 20)")
        Me.btn_Add_SkyConditions.UseVisualStyleBackColor = True
        '
        'btn_WindDir_Down
        '
        Me.btn_WindDir_Down.Image = CType(resources.GetObject("btn_WindDir_Down.Image"), System.Drawing.Image)
        Me.btn_WindDir_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_WindDir_Down.Name = "btn_WindDir_Down"
        Me.btn_WindDir_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_WindDir_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_WindDir_Down, "Move selected client down")
        Me.btn_WindDir_Down.UseVisualStyleBackColor = True
        '
        'btn_WindDir_Up
        '
        Me.btn_WindDir_Up.Image = CType(resources.GetObject("btn_WindDir_Up.Image"), System.Drawing.Image)
        Me.btn_WindDir_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_WindDir_Up.Name = "btn_WindDir_Up"
        Me.btn_WindDir_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_WindDir_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_WindDir_Up, "Move selected client up")
        Me.btn_WindDir_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_WindDir
        '
        Me.btn_Add_WindDir.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_WindDir.Name = "btn_Add_WindDir"
        Me.btn_Add_WindDir.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_WindDir.TabIndex = 3
        Me.btn_Add_WindDir.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_WindDir, "Add a new client (maximum 20)")
        Me.btn_Add_WindDir.UseVisualStyleBackColor = True
        '
        'lst_WindDir
        '
        Me.lst_WindDir.FormattingEnabled = True
        Me.lst_WindDir.Location = New System.Drawing.Point(6, 19)
        Me.lst_WindDir.Name = "lst_WindDir"
        Me.lst_WindDir.Size = New System.Drawing.Size(236, 134)
        Me.lst_WindDir.TabIndex = 0
        Me.lst_WindDir.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_WindDir, "Double-click an item to remove it")
        '
        'btn_SoilConditions_Down
        '
        Me.btn_SoilConditions_Down.Image = CType(resources.GetObject("btn_SoilConditions_Down.Image"), System.Drawing.Image)
        Me.btn_SoilConditions_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_SoilConditions_Down.Name = "btn_SoilConditions_Down"
        Me.btn_SoilConditions_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_SoilConditions_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_SoilConditions_Down, "Move selected field down")
        Me.btn_SoilConditions_Down.UseVisualStyleBackColor = True
        '
        'btn_SoilConditions_Up
        '
        Me.btn_SoilConditions_Up.Image = CType(resources.GetObject("btn_SoilConditions_Up.Image"), System.Drawing.Image)
        Me.btn_SoilConditions_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_SoilConditions_Up.Name = "btn_SoilConditions_Up"
        Me.btn_SoilConditions_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_SoilConditions_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_SoilConditions_Up, "Move selected field up")
        Me.btn_SoilConditions_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_SoilConditions
        '
        Me.btn_Add_SoilConditions.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_SoilConditions.Name = "btn_Add_SoilConditions"
        Me.btn_Add_SoilConditions.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_SoilConditions.TabIndex = 3
        Me.btn_Add_SoilConditions.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_SoilConditions, "Add a new field (maximum 60)")
        Me.btn_Add_SoilConditions.UseVisualStyleBackColor = True
        '
        'btn_SoilType_Down
        '
        Me.btn_SoilType_Down.Image = CType(resources.GetObject("btn_SoilType_Down.Image"), System.Drawing.Image)
        Me.btn_SoilType_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_SoilType_Down.Name = "btn_SoilType_Down"
        Me.btn_SoilType_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_SoilType_Down.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btn_SoilType_Down, "Move selected event down")
        Me.btn_SoilType_Down.UseVisualStyleBackColor = True
        '
        'btn_SoilType_Up
        '
        Me.btn_SoilType_Up.Image = CType(resources.GetObject("btn_SoilType_Up.Image"), System.Drawing.Image)
        Me.btn_SoilType_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_SoilType_Up.Name = "btn_SoilType_Up"
        Me.btn_SoilType_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_SoilType_Up.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btn_SoilType_Up, "Move selected event up")
        Me.btn_SoilType_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_SoilType
        '
        Me.btn_Add_SoilType.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_SoilType.Name = "btn_Add_SoilType"
        Me.btn_Add_SoilType.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_SoilType.TabIndex = 3
        Me.btn_Add_SoilType.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_SoilType, "Add a new event (maximum 20)")
        Me.btn_Add_SoilType.UseVisualStyleBackColor = True
        '
        'btn_Custom2_Down
        '
        Me.btn_Custom2_Down.Image = CType(resources.GetObject("btn_Custom2_Down.Image"), System.Drawing.Image)
        Me.btn_Custom2_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Custom2_Down.Name = "btn_Custom2_Down"
        Me.btn_Custom2_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Custom2_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Custom2_Down, "Move selected farm down")
        Me.btn_Custom2_Down.UseVisualStyleBackColor = True
        '
        'btn_Custom2_Up
        '
        Me.btn_Custom2_Up.Image = CType(resources.GetObject("btn_Custom2_Up.Image"), System.Drawing.Image)
        Me.btn_Custom2_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Custom2_Up.Name = "btn_Custom2_Up"
        Me.btn_Custom2_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Custom2_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Custom2_Up, "Move selected farm up")
        Me.btn_Custom2_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Custom2
        '
        Me.btn_Add_Custom2.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Custom2.Name = "btn_Add_Custom2"
        Me.btn_Add_Custom2.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Custom2.TabIndex = 3
        Me.btn_Add_Custom2.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Custom2, "Add a new farm (maximum 20)")
        Me.btn_Add_Custom2.UseVisualStyleBackColor = True
        '
        'lst_Custom2
        '
        Me.lst_Custom2.FormattingEnabled = True
        Me.lst_Custom2.Location = New System.Drawing.Point(6, 19)
        Me.lst_Custom2.Name = "lst_Custom2"
        Me.lst_Custom2.Size = New System.Drawing.Size(236, 134)
        Me.lst_Custom2.TabIndex = 0
        Me.lst_Custom2.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_Custom2, "Double-click an item to remove it")
        '
        'btn_Custom1_Down
        '
        Me.btn_Custom1_Down.Image = CType(resources.GetObject("btn_Custom1_Down.Image"), System.Drawing.Image)
        Me.btn_Custom1_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Custom1_Down.Name = "btn_Custom1_Down"
        Me.btn_Custom1_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Custom1_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Custom1_Down, "Move selected client down")
        Me.btn_Custom1_Down.UseVisualStyleBackColor = True
        '
        'btn_Custom1_Up
        '
        Me.btn_Custom1_Up.Image = CType(resources.GetObject("btn_Custom1_Up.Image"), System.Drawing.Image)
        Me.btn_Custom1_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Custom1_Up.Name = "btn_Custom1_Up"
        Me.btn_Custom1_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Custom1_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Custom1_Up, "Move selected client up")
        Me.btn_Custom1_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Custom1
        '
        Me.btn_Add_Custom1.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Custom1.Name = "btn_Add_Custom1"
        Me.btn_Add_Custom1.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Custom1.TabIndex = 3
        Me.btn_Add_Custom1.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Custom1, "Add a new client (maximum 20)")
        Me.btn_Add_Custom1.UseVisualStyleBackColor = True
        '
        'lst_Custom1
        '
        Me.lst_Custom1.FormattingEnabled = True
        Me.lst_Custom1.Location = New System.Drawing.Point(6, 19)
        Me.lst_Custom1.Name = "lst_Custom1"
        Me.lst_Custom1.Size = New System.Drawing.Size(236, 134)
        Me.lst_Custom1.TabIndex = 0
        Me.lst_Custom1.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_Custom1, "Double-click an item to remove it")
        '
        'btn_Custom3_Down
        '
        Me.btn_Custom3_Down.Image = CType(resources.GetObject("btn_Custom3_Down.Image"), System.Drawing.Image)
        Me.btn_Custom3_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Custom3_Down.Name = "btn_Custom3_Down"
        Me.btn_Custom3_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Custom3_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Custom3_Down, "Move selected field down")
        Me.btn_Custom3_Down.UseVisualStyleBackColor = True
        '
        'btn_Custom3_Up
        '
        Me.btn_Custom3_Up.Image = CType(resources.GetObject("btn_Custom3_Up.Image"), System.Drawing.Image)
        Me.btn_Custom3_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Custom3_Up.Name = "btn_Custom3_Up"
        Me.btn_Custom3_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Custom3_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Custom3_Up, "Move selected field up")
        Me.btn_Custom3_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Custom3
        '
        Me.btn_Add_Custom3.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Custom3.Name = "btn_Add_Custom3"
        Me.btn_Add_Custom3.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Custom3.TabIndex = 3
        Me.btn_Add_Custom3.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Custom3, "Add a new field (maximum 60)")
        Me.btn_Add_Custom3.UseVisualStyleBackColor = True
        '
        'lst_Custom3
        '
        Me.lst_Custom3.FormattingEnabled = True
        Me.lst_Custom3.Location = New System.Drawing.Point(6, 19)
        Me.lst_Custom3.Name = "lst_Custom3"
        Me.lst_Custom3.Size = New System.Drawing.Size(236, 134)
        Me.lst_Custom3.TabIndex = 0
        Me.lst_Custom3.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_Custom3, "Double-click an item to remove it")
        '
        'btn_Custom4_Down
        '
        Me.btn_Custom4_Down.Image = CType(resources.GetObject("btn_Custom4_Down.Image"), System.Drawing.Image)
        Me.btn_Custom4_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Custom4_Down.Name = "btn_Custom4_Down"
        Me.btn_Custom4_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Custom4_Down.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btn_Custom4_Down, "Move selected event down")
        Me.btn_Custom4_Down.UseVisualStyleBackColor = True
        '
        'btn_Custom4_Up
        '
        Me.btn_Custom4_Up.Image = CType(resources.GetObject("btn_Custom4_Up.Image"), System.Drawing.Image)
        Me.btn_Custom4_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Custom4_Up.Name = "btn_Custom4_Up"
        Me.btn_Custom4_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Custom4_Up.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btn_Custom4_Up, "Move selected event up")
        Me.btn_Custom4_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Custom4
        '
        Me.btn_Add_Custom4.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Custom4.Name = "btn_Add_Custom4"
        Me.btn_Add_Custom4.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Custom4.TabIndex = 3
        Me.btn_Add_Custom4.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Custom4, "Add a new event (maximum 20)")
        Me.btn_Add_Custom4.UseVisualStyleBackColor = True
        '
        'lst_Custom4
        '
        Me.lst_Custom4.FormattingEnabled = True
        Me.lst_Custom4.Location = New System.Drawing.Point(6, 19)
        Me.lst_Custom4.Name = "lst_Custom4"
        Me.lst_Custom4.Size = New System.Drawing.Size(236, 134)
        Me.lst_Custom4.TabIndex = 0
        Me.lst_Custom4.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_Custom4, "Double-click an item to remove it")
        '
        'lst_SkyConditions
        '
        Me.lst_SkyConditions.FormattingEnabled = True
        Me.lst_SkyConditions.Location = New System.Drawing.Point(6, 19)
        Me.lst_SkyConditions.Name = "lst_SkyConditions"
        Me.lst_SkyConditions.Size = New System.Drawing.Size(236, 134)
        Me.lst_SkyConditions.TabIndex = 0
        Me.lst_SkyConditions.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_SkyConditions, "Double-click an item to remove it")
        '
        'lst_SoilConditions
        '
        Me.lst_SoilConditions.FormattingEnabled = True
        Me.lst_SoilConditions.Location = New System.Drawing.Point(6, 19)
        Me.lst_SoilConditions.Name = "lst_SoilConditions"
        Me.lst_SoilConditions.Size = New System.Drawing.Size(236, 134)
        Me.lst_SoilConditions.TabIndex = 0
        Me.lst_SoilConditions.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_SoilConditions, "Double-click an item to remove it")
        '
        'lst_SoilType
        '
        Me.lst_SoilType.FormattingEnabled = True
        Me.lst_SoilType.Location = New System.Drawing.Point(6, 19)
        Me.lst_SoilType.Name = "lst_SoilType"
        Me.lst_SoilType.Size = New System.Drawing.Size(236, 134)
        Me.lst_SoilType.TabIndex = 0
        Me.lst_SoilType.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_SoilType, "Double-click an item to remove it")
        '
        'btn_AppMaterial_Down
        '
        Me.btn_AppMaterial_Down.Image = CType(resources.GetObject("btn_AppMaterial_Down.Image"), System.Drawing.Image)
        Me.btn_AppMaterial_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_AppMaterial_Down.Name = "btn_AppMaterial_Down"
        Me.btn_AppMaterial_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_AppMaterial_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_AppMaterial_Down, "Move selected farm down")
        Me.btn_AppMaterial_Down.UseVisualStyleBackColor = True
        '
        'btn_AppMaterial_Up
        '
        Me.btn_AppMaterial_Up.Image = CType(resources.GetObject("btn_AppMaterial_Up.Image"), System.Drawing.Image)
        Me.btn_AppMaterial_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_AppMaterial_Up.Name = "btn_AppMaterial_Up"
        Me.btn_AppMaterial_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_AppMaterial_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_AppMaterial_Up, "Move selected farm up")
        Me.btn_AppMaterial_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_AppMaterial
        '
        Me.btn_Add_AppMaterial.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_AppMaterial.Name = "btn_Add_AppMaterial"
        Me.btn_Add_AppMaterial.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_AppMaterial.TabIndex = 3
        Me.btn_Add_AppMaterial.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_AppMaterial, "Add a new farm (maximum 20)")
        Me.btn_Add_AppMaterial.UseVisualStyleBackColor = True
        '
        'lst_AppMaterial
        '
        Me.lst_AppMaterial.FormattingEnabled = True
        Me.lst_AppMaterial.Location = New System.Drawing.Point(6, 19)
        Me.lst_AppMaterial.Name = "lst_AppMaterial"
        Me.lst_AppMaterial.Size = New System.Drawing.Size(236, 134)
        Me.lst_AppMaterial.TabIndex = 0
        Me.lst_AppMaterial.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_AppMaterial, "Double-click an item to remove it")
        '
        'btn_AppMethod_Down
        '
        Me.btn_AppMethod_Down.Image = CType(resources.GetObject("btn_AppMethod_Down.Image"), System.Drawing.Image)
        Me.btn_AppMethod_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_AppMethod_Down.Name = "btn_AppMethod_Down"
        Me.btn_AppMethod_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_AppMethod_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_AppMethod_Down, "Move selected client down")
        Me.btn_AppMethod_Down.UseVisualStyleBackColor = True
        '
        'btn_AppMethod_Up
        '
        Me.btn_AppMethod_Up.Image = CType(resources.GetObject("btn_AppMethod_Up.Image"), System.Drawing.Image)
        Me.btn_AppMethod_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_AppMethod_Up.Name = "btn_AppMethod_Up"
        Me.btn_AppMethod_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_AppMethod_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_AppMethod_Up, "Move selected client up")
        Me.btn_AppMethod_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_AppMethod
        '
        Me.btn_Add_AppMethod.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_AppMethod.Name = "btn_Add_AppMethod"
        Me.btn_Add_AppMethod.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_AppMethod.TabIndex = 3
        Me.btn_Add_AppMethod.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_AppMethod, "Add a new client (maximum 20)")
        Me.btn_Add_AppMethod.UseVisualStyleBackColor = True
        '
        'lst_AppMethod
        '
        Me.lst_AppMethod.FormattingEnabled = True
        Me.lst_AppMethod.Location = New System.Drawing.Point(6, 19)
        Me.lst_AppMethod.Name = "lst_AppMethod"
        Me.lst_AppMethod.Size = New System.Drawing.Size(236, 134)
        Me.lst_AppMethod.TabIndex = 0
        Me.lst_AppMethod.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_AppMethod, "Double-click an item to remove it")
        '
        'btn_Crop_Down
        '
        Me.btn_Crop_Down.Image = CType(resources.GetObject("btn_Crop_Down.Image"), System.Drawing.Image)
        Me.btn_Crop_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Crop_Down.Name = "btn_Crop_Down"
        Me.btn_Crop_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Crop_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Crop_Down, "Move selected field down")
        Me.btn_Crop_Down.UseVisualStyleBackColor = True
        '
        'btn_Crop_Up
        '
        Me.btn_Crop_Up.Image = CType(resources.GetObject("btn_Crop_Up.Image"), System.Drawing.Image)
        Me.btn_Crop_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Crop_Up.Name = "btn_Crop_Up"
        Me.btn_Crop_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Crop_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Crop_Up, "Move selected field up")
        Me.btn_Crop_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Crop
        '
        Me.btn_Add_Crop.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_Crop.Name = "btn_Add_Crop"
        Me.btn_Add_Crop.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Crop.TabIndex = 3
        Me.btn_Add_Crop.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Crop, "Add a new field (maximum 60)")
        Me.btn_Add_Crop.UseVisualStyleBackColor = True
        '
        'lst_Crop
        '
        Me.lst_Crop.FormattingEnabled = True
        Me.lst_Crop.Location = New System.Drawing.Point(6, 19)
        Me.lst_Crop.Name = "lst_Crop"
        Me.lst_Crop.Size = New System.Drawing.Size(236, 134)
        Me.lst_Crop.TabIndex = 0
        Me.lst_Crop.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_Crop, "Double-click an item to remove it")
        '
        'btn_TargetPests_Down
        '
        Me.btn_TargetPests_Down.Image = CType(resources.GetObject("btn_TargetPests_Down.Image"), System.Drawing.Image)
        Me.btn_TargetPests_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_TargetPests_Down.Name = "btn_TargetPests_Down"
        Me.btn_TargetPests_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_TargetPests_Down.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btn_TargetPests_Down, "Move selected event down")
        Me.btn_TargetPests_Down.UseVisualStyleBackColor = True
        '
        'btn_TargetPests_Up
        '
        Me.btn_TargetPests_Up.Image = CType(resources.GetObject("btn_TargetPests_Up.Image"), System.Drawing.Image)
        Me.btn_TargetPests_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_TargetPests_Up.Name = "btn_TargetPests_Up"
        Me.btn_TargetPests_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_TargetPests_Up.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btn_TargetPests_Up, "Move selected event up")
        Me.btn_TargetPests_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_TargetPests
        '
        Me.btn_Add_TargetPests.Location = New System.Drawing.Point(248, 168)
        Me.btn_Add_TargetPests.Name = "btn_Add_TargetPests"
        Me.btn_Add_TargetPests.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_TargetPests.TabIndex = 3
        Me.btn_Add_TargetPests.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_TargetPests, "Add a new event (maximum 20)")
        Me.btn_Add_TargetPests.UseVisualStyleBackColor = True
        '
        'lst_TargetPests
        '
        Me.lst_TargetPests.FormattingEnabled = True
        Me.lst_TargetPests.Location = New System.Drawing.Point(6, 19)
        Me.lst_TargetPests.Name = "lst_TargetPests"
        Me.lst_TargetPests.Size = New System.Drawing.Size(236, 134)
        Me.lst_TargetPests.TabIndex = 0
        Me.lst_TargetPests.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_TargetPests, "Double-click an item to remove it")
        '
        'btn_EPA_Down
        '
        Me.btn_EPA_Down.Image = CType(resources.GetObject("btn_EPA_Down.Image"), System.Drawing.Image)
        Me.btn_EPA_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_EPA_Down.Name = "btn_EPA_Down"
        Me.btn_EPA_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_EPA_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_EPA_Down, "Move selected farm down")
        Me.btn_EPA_Down.UseVisualStyleBackColor = True
        '
        'btn_EPA_Up
        '
        Me.btn_EPA_Up.Image = CType(resources.GetObject("btn_EPA_Up.Image"), System.Drawing.Image)
        Me.btn_EPA_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_EPA_Up.Name = "btn_EPA_Up"
        Me.btn_EPA_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_EPA_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_EPA_Up, "Move selected farm up")
        Me.btn_EPA_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_EPA
        '
        Me.btn_Add_EPA.Location = New System.Drawing.Point(248, 101)
        Me.btn_Add_EPA.Name = "btn_Add_EPA"
        Me.btn_Add_EPA.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_EPA.TabIndex = 3
        Me.btn_Add_EPA.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_EPA, "Add a new farm (maximum 20)")
        Me.btn_Add_EPA.UseVisualStyleBackColor = True
        '
        'lst_EPA
        '
        Me.lst_EPA.FormattingEnabled = True
        Me.lst_EPA.Location = New System.Drawing.Point(6, 19)
        Me.lst_EPA.Name = "lst_EPA"
        Me.lst_EPA.Size = New System.Drawing.Size(236, 69)
        Me.lst_EPA.TabIndex = 0
        Me.lst_EPA.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_EPA, "Double-click an item to remove it")
        '
        'btn_Operator_Down
        '
        Me.btn_Operator_Down.Image = CType(resources.GetObject("btn_Operator_Down.Image"), System.Drawing.Image)
        Me.btn_Operator_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Operator_Down.Name = "btn_Operator_Down"
        Me.btn_Operator_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Operator_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Operator_Down, "Move selected client down")
        Me.btn_Operator_Down.UseVisualStyleBackColor = True
        '
        'btn_Operator_Up
        '
        Me.btn_Operator_Up.Image = CType(resources.GetObject("btn_Operator_Up.Image"), System.Drawing.Image)
        Me.btn_Operator_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Operator_Up.Name = "btn_Operator_Up"
        Me.btn_Operator_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Operator_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Operator_Up, "Move selected client up")
        Me.btn_Operator_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Operator
        '
        Me.btn_Add_Operator.Location = New System.Drawing.Point(248, 101)
        Me.btn_Add_Operator.Name = "btn_Add_Operator"
        Me.btn_Add_Operator.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Operator.TabIndex = 3
        Me.btn_Add_Operator.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Operator, "Add a new client (maximum 20)")
        Me.btn_Add_Operator.UseVisualStyleBackColor = True
        '
        'lst_Operator
        '
        Me.lst_Operator.FormattingEnabled = True
        Me.lst_Operator.Location = New System.Drawing.Point(6, 19)
        Me.lst_Operator.Name = "lst_Operator"
        Me.lst_Operator.Size = New System.Drawing.Size(236, 69)
        Me.lst_Operator.TabIndex = 0
        Me.lst_Operator.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_Operator, "Double-click an item to remove it")
        '
        'btn_HarvestYear_Down
        '
        Me.btn_HarvestYear_Down.Image = CType(resources.GetObject("btn_HarvestYear_Down.Image"), System.Drawing.Image)
        Me.btn_HarvestYear_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_HarvestYear_Down.Name = "btn_HarvestYear_Down"
        Me.btn_HarvestYear_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_HarvestYear_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_HarvestYear_Down, "Move selected field down")
        Me.btn_HarvestYear_Down.UseVisualStyleBackColor = True
        '
        'btn_HarvestYear_Up
        '
        Me.btn_HarvestYear_Up.Image = CType(resources.GetObject("btn_HarvestYear_Up.Image"), System.Drawing.Image)
        Me.btn_HarvestYear_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_HarvestYear_Up.Name = "btn_HarvestYear_Up"
        Me.btn_HarvestYear_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_HarvestYear_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_HarvestYear_Up, "Move selected field up")
        Me.btn_HarvestYear_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_HarvestYear
        '
        Me.btn_Add_HarvestYear.Location = New System.Drawing.Point(248, 101)
        Me.btn_Add_HarvestYear.Name = "btn_Add_HarvestYear"
        Me.btn_Add_HarvestYear.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_HarvestYear.TabIndex = 3
        Me.btn_Add_HarvestYear.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_HarvestYear, "Add a new field (maximum 60)")
        Me.btn_Add_HarvestYear.UseVisualStyleBackColor = True
        '
        'lst_HarvestYear
        '
        Me.lst_HarvestYear.FormattingEnabled = True
        Me.lst_HarvestYear.Location = New System.Drawing.Point(6, 19)
        Me.lst_HarvestYear.Name = "lst_HarvestYear"
        Me.lst_HarvestYear.Size = New System.Drawing.Size(236, 69)
        Me.lst_HarvestYear.TabIndex = 0
        Me.lst_HarvestYear.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_HarvestYear, "Double-click an item to remove it")
        '
        'btn_FarmLocation_Down
        '
        Me.btn_FarmLocation_Down.Image = CType(resources.GetObject("btn_FarmLocation_Down.Image"), System.Drawing.Image)
        Me.btn_FarmLocation_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_FarmLocation_Down.Name = "btn_FarmLocation_Down"
        Me.btn_FarmLocation_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_FarmLocation_Down.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btn_FarmLocation_Down, "Move selected event down")
        Me.btn_FarmLocation_Down.UseVisualStyleBackColor = True
        '
        'btn_FarmLocation_Up
        '
        Me.btn_FarmLocation_Up.Image = CType(resources.GetObject("btn_FarmLocation_Up.Image"), System.Drawing.Image)
        Me.btn_FarmLocation_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_FarmLocation_Up.Name = "btn_FarmLocation_Up"
        Me.btn_FarmLocation_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_FarmLocation_Up.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btn_FarmLocation_Up, "Move selected event up")
        Me.btn_FarmLocation_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_FarmLocation
        '
        Me.btn_Add_FarmLocation.Location = New System.Drawing.Point(248, 101)
        Me.btn_Add_FarmLocation.Name = "btn_Add_FarmLocation"
        Me.btn_Add_FarmLocation.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_FarmLocation.TabIndex = 3
        Me.btn_Add_FarmLocation.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_FarmLocation, "Add a new event (maximum 20)")
        Me.btn_Add_FarmLocation.UseVisualStyleBackColor = True
        '
        'lst_FarmLocation
        '
        Me.lst_FarmLocation.FormattingEnabled = True
        Me.lst_FarmLocation.Location = New System.Drawing.Point(6, 19)
        Me.lst_FarmLocation.Name = "lst_FarmLocation"
        Me.lst_FarmLocation.Size = New System.Drawing.Size(236, 69)
        Me.lst_FarmLocation.TabIndex = 0
        Me.lst_FarmLocation.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_FarmLocation, "Double-click an item to remove it")
        '
        'btn_Vehicle_Down
        '
        Me.btn_Vehicle_Down.Image = CType(resources.GetObject("btn_Vehicle_Down.Image"), System.Drawing.Image)
        Me.btn_Vehicle_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Vehicle_Down.Name = "btn_Vehicle_Down"
        Me.btn_Vehicle_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Vehicle_Down.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.btn_Vehicle_Down, "Move selected field down")
        Me.btn_Vehicle_Down.UseVisualStyleBackColor = True
        '
        'btn_Vehicle_Up
        '
        Me.btn_Vehicle_Up.Image = CType(resources.GetObject("btn_Vehicle_Up.Image"), System.Drawing.Image)
        Me.btn_Vehicle_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Vehicle_Up.Name = "btn_Vehicle_Up"
        Me.btn_Vehicle_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Vehicle_Up.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.btn_Vehicle_Up, "Move selected field up")
        Me.btn_Vehicle_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Vehicle
        '
        Me.btn_Add_Vehicle.Location = New System.Drawing.Point(248, 101)
        Me.btn_Add_Vehicle.Name = "btn_Add_Vehicle"
        Me.btn_Add_Vehicle.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Vehicle.TabIndex = 3
        Me.btn_Add_Vehicle.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Vehicle, "Add a new field (maximum 60)")
        Me.btn_Add_Vehicle.UseVisualStyleBackColor = True
        '
        'lst_Vehicle
        '
        Me.lst_Vehicle.FormattingEnabled = True
        Me.lst_Vehicle.Location = New System.Drawing.Point(6, 19)
        Me.lst_Vehicle.Name = "lst_Vehicle"
        Me.lst_Vehicle.Size = New System.Drawing.Size(236, 69)
        Me.lst_Vehicle.TabIndex = 0
        Me.lst_Vehicle.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_Vehicle, "Double-click an item to remove it")
        '
        'btn_Implement_Down
        '
        Me.btn_Implement_Down.Image = CType(resources.GetObject("btn_Implement_Down.Image"), System.Drawing.Image)
        Me.btn_Implement_Down.Location = New System.Drawing.Point(248, 53)
        Me.btn_Implement_Down.Name = "btn_Implement_Down"
        Me.btn_Implement_Down.Size = New System.Drawing.Size(35, 32)
        Me.btn_Implement_Down.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.btn_Implement_Down, "Move selected event down")
        Me.btn_Implement_Down.UseVisualStyleBackColor = True
        '
        'btn_Implement_Up
        '
        Me.btn_Implement_Up.Image = CType(resources.GetObject("btn_Implement_Up.Image"), System.Drawing.Image)
        Me.btn_Implement_Up.Location = New System.Drawing.Point(248, 19)
        Me.btn_Implement_Up.Name = "btn_Implement_Up"
        Me.btn_Implement_Up.Size = New System.Drawing.Size(35, 32)
        Me.btn_Implement_Up.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btn_Implement_Up, "Move selected event up")
        Me.btn_Implement_Up.UseVisualStyleBackColor = True
        '
        'btn_Add_Implement
        '
        Me.btn_Add_Implement.Location = New System.Drawing.Point(248, 101)
        Me.btn_Add_Implement.Name = "btn_Add_Implement"
        Me.btn_Add_Implement.Size = New System.Drawing.Size(75, 23)
        Me.btn_Add_Implement.TabIndex = 3
        Me.btn_Add_Implement.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.btn_Add_Implement, "Add a new event (maximum 20)")
        Me.btn_Add_Implement.UseVisualStyleBackColor = True
        '
        'lst_Implement
        '
        Me.lst_Implement.FormattingEnabled = True
        Me.lst_Implement.Location = New System.Drawing.Point(6, 19)
        Me.lst_Implement.Name = "lst_Implement"
        Me.lst_Implement.Size = New System.Drawing.Size(236, 69)
        Me.lst_Implement.TabIndex = 0
        Me.lst_Implement.Tag = "Event"
        Me.ToolTip1.SetToolTip(Me.lst_Implement, "Double-click an item to remove it")
        '
        'btnDummy
        '
        Me.btnDummy.Location = New System.Drawing.Point(590, 554)
        Me.btnDummy.Name = "btnDummy"
        Me.btnDummy.Size = New System.Drawing.Size(75, 23)
        Me.btnDummy.TabIndex = 9
        Me.btnDummy.Text = "Button1"
        Me.btnDummy.UseVisualStyleBackColor = True
        Me.btnDummy.Visible = False
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(61, 420)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(624, 39)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'tabTabs
        '
        Me.tabTabs.Controls.Add(Me.tabCFFE)
        Me.tabTabs.Controls.Add(Me.tabTab2)
        Me.tabTabs.Controls.Add(Me.tabTab3)
        Me.tabTabs.Controls.Add(Me.tabTab4)
        Me.tabTabs.Controls.Add(Me.tabTab5)
        Me.tabTabs.HotTrack = True
        Me.tabTabs.Location = New System.Drawing.Point(0, 25)
        Me.tabTabs.Margin = New System.Windows.Forms.Padding(0)
        Me.tabTabs.Name = "tabTabs"
        Me.tabTabs.Padding = New System.Drawing.Point(0, 0)
        Me.tabTabs.SelectedIndex = 0
        Me.tabTabs.Size = New System.Drawing.Size(701, 496)
        Me.tabTabs.TabIndex = 10
        '
        'tabCFFE
        '
        Me.tabCFFE.BackColor = System.Drawing.SystemColors.Control
        Me.tabCFFE.Controls.Add(Me.GroupBox1)
        Me.tabCFFE.Controls.Add(Me.grpClient)
        Me.tabCFFE.Controls.Add(Me.GroupBox2)
        Me.tabCFFE.Controls.Add(Me.Label1)
        Me.tabCFFE.Controls.Add(Me.GroupBox3)
        Me.tabCFFE.Controls.Add(Me.PictureBox1)
        Me.tabCFFE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabCFFE.Location = New System.Drawing.Point(4, 22)
        Me.tabCFFE.Margin = New System.Windows.Forms.Padding(0)
        Me.tabCFFE.Name = "tabCFFE"
        Me.tabCFFE.Size = New System.Drawing.Size(693, 470)
        Me.tabCFFE.TabIndex = 0
        Me.tabCFFE.Tag = "User"
        Me.tabCFFE.Text = "CFFE Names"
        '
        'tabTab2
        '
        Me.tabTab2.BackColor = System.Drawing.SystemColors.Control
        Me.tabTab2.Controls.Add(Me.GroupBox20)
        Me.tabTab2.Controls.Add(Me.GroupBox21)
        Me.tabTab2.Controls.Add(Me.GroupBox16)
        Me.tabTab2.Controls.Add(Me.GroupBox17)
        Me.tabTab2.Controls.Add(Me.GroupBox18)
        Me.tabTab2.Controls.Add(Me.Label5)
        Me.tabTab2.Controls.Add(Me.GroupBox19)
        Me.tabTab2.Controls.Add(Me.PictureBox5)
        Me.tabTab2.Location = New System.Drawing.Point(4, 22)
        Me.tabTab2.Name = "tabTab2"
        Me.tabTab2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTab2.Size = New System.Drawing.Size(693, 470)
        Me.tabTab2.TabIndex = 1
        Me.tabTab2.Text = "Operator / Vehicle / Implement"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.btn_Vehicle_Down)
        Me.GroupBox20.Controls.Add(Me.btn_Vehicle_Up)
        Me.GroupBox20.Controls.Add(Me.btn_Add_Vehicle)
        Me.GroupBox20.Controls.Add(Me.txt_Vehicle)
        Me.GroupBox20.Controls.Add(Me.lst_Vehicle)
        Me.GroupBox20.Location = New System.Drawing.Point(9, 283)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(335, 128)
        Me.GroupBox20.TabIndex = 27
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Vehicle:"
        '
        'txt_Vehicle
        '
        Me.txt_Vehicle.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Vehicle.Location = New System.Drawing.Point(6, 101)
        Me.txt_Vehicle.MaxLength = 30
        Me.txt_Vehicle.Name = "txt_Vehicle"
        Me.txt_Vehicle.Size = New System.Drawing.Size(236, 20)
        Me.txt_Vehicle.TabIndex = 1
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.btn_Implement_Down)
        Me.GroupBox21.Controls.Add(Me.btn_Implement_Up)
        Me.GroupBox21.Controls.Add(Me.btn_Add_Implement)
        Me.GroupBox21.Controls.Add(Me.txt_Implement)
        Me.GroupBox21.Controls.Add(Me.lst_Implement)
        Me.GroupBox21.Location = New System.Drawing.Point(350, 283)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(335, 128)
        Me.GroupBox21.TabIndex = 28
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Implement:"
        '
        'txt_Implement
        '
        Me.txt_Implement.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Implement.Location = New System.Drawing.Point(6, 101)
        Me.txt_Implement.MaxLength = 30
        Me.txt_Implement.Name = "txt_Implement"
        Me.txt_Implement.Size = New System.Drawing.Size(236, 20)
        Me.txt_Implement.TabIndex = 1
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.btn_EPA_Down)
        Me.GroupBox16.Controls.Add(Me.btn_EPA_Up)
        Me.GroupBox16.Controls.Add(Me.btn_Add_EPA)
        Me.GroupBox16.Controls.Add(Me.txt_EPA)
        Me.GroupBox16.Controls.Add(Me.lst_EPA)
        Me.GroupBox16.Location = New System.Drawing.Point(350, 16)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(335, 128)
        Me.GroupBox16.TabIndex = 22
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "EPA #:"
        '
        'txt_EPA
        '
        Me.txt_EPA.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_EPA.Location = New System.Drawing.Point(6, 101)
        Me.txt_EPA.MaxLength = 30
        Me.txt_EPA.Name = "txt_EPA"
        Me.txt_EPA.Size = New System.Drawing.Size(236, 20)
        Me.txt_EPA.TabIndex = 1
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.btn_Operator_Down)
        Me.GroupBox17.Controls.Add(Me.btn_Operator_Up)
        Me.GroupBox17.Controls.Add(Me.btn_Add_Operator)
        Me.GroupBox17.Controls.Add(Me.txt_Operator)
        Me.GroupBox17.Controls.Add(Me.lst_Operator)
        Me.GroupBox17.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(335, 128)
        Me.GroupBox17.TabIndex = 21
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Operator Name:"
        '
        'txt_Operator
        '
        Me.txt_Operator.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Operator.Location = New System.Drawing.Point(6, 101)
        Me.txt_Operator.MaxLength = 30
        Me.txt_Operator.Name = "txt_Operator"
        Me.txt_Operator.Size = New System.Drawing.Size(236, 20)
        Me.txt_Operator.TabIndex = 1
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.btn_HarvestYear_Down)
        Me.GroupBox18.Controls.Add(Me.btn_HarvestYear_Up)
        Me.GroupBox18.Controls.Add(Me.btn_Add_HarvestYear)
        Me.GroupBox18.Controls.Add(Me.txt_HarvestYear)
        Me.GroupBox18.Controls.Add(Me.lst_HarvestYear)
        Me.GroupBox18.Location = New System.Drawing.Point(9, 150)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(335, 128)
        Me.GroupBox18.TabIndex = 23
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Harvest Year:"
        '
        'txt_HarvestYear
        '
        Me.txt_HarvestYear.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_HarvestYear.Location = New System.Drawing.Point(6, 101)
        Me.txt_HarvestYear.MaxLength = 30
        Me.txt_HarvestYear.Name = "txt_HarvestYear"
        Me.txt_HarvestYear.Size = New System.Drawing.Size(236, 20)
        Me.txt_HarvestYear.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(61, 420)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(624, 39)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.btn_FarmLocation_Down)
        Me.GroupBox19.Controls.Add(Me.btn_FarmLocation_Up)
        Me.GroupBox19.Controls.Add(Me.btn_Add_FarmLocation)
        Me.GroupBox19.Controls.Add(Me.txt_FarmLocation)
        Me.GroupBox19.Controls.Add(Me.lst_FarmLocation)
        Me.GroupBox19.Location = New System.Drawing.Point(350, 150)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(335, 128)
        Me.GroupBox19.TabIndex = 24
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Farm Location:"
        '
        'txt_FarmLocation
        '
        Me.txt_FarmLocation.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_FarmLocation.Location = New System.Drawing.Point(6, 101)
        Me.txt_FarmLocation.MaxLength = 30
        Me.txt_FarmLocation.Name = "txt_FarmLocation"
        Me.txt_FarmLocation.Size = New System.Drawing.Size(236, 20)
        Me.txt_FarmLocation.TabIndex = 1
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(9, 420)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(49, 43)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 25
        Me.PictureBox5.TabStop = False
        '
        'tabTab3
        '
        Me.tabTab3.BackColor = System.Drawing.SystemColors.Control
        Me.tabTab3.Controls.Add(Me.GroupBox4)
        Me.tabTab3.Controls.Add(Me.GroupBox5)
        Me.tabTab3.Controls.Add(Me.GroupBox6)
        Me.tabTab3.Controls.Add(Me.Label2)
        Me.tabTab3.Controls.Add(Me.GroupBox7)
        Me.tabTab3.Controls.Add(Me.PictureBox2)
        Me.tabTab3.Location = New System.Drawing.Point(4, 22)
        Me.tabTab3.Name = "tabTab3"
        Me.tabTab3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTab3.Size = New System.Drawing.Size(693, 470)
        Me.tabTab3.TabIndex = 2
        Me.tabTab3.Text = "Weather / Soil"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btn_SkyConditions_Down)
        Me.GroupBox4.Controls.Add(Me.btn_SkyConditions_Up)
        Me.GroupBox4.Controls.Add(Me.btn_Add_SkyConditions)
        Me.GroupBox4.Controls.Add(Me.txt_SkyConditions)
        Me.GroupBox4.Controls.Add(Me.lst_SkyConditions)
        Me.GroupBox4.Location = New System.Drawing.Point(350, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sky Conditions:"
        '
        'txt_SkyConditions
        '
        Me.txt_SkyConditions.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_SkyConditions.Location = New System.Drawing.Point(6, 168)
        Me.txt_SkyConditions.MaxLength = 30
        Me.txt_SkyConditions.Name = "txt_SkyConditions"
        Me.txt_SkyConditions.Size = New System.Drawing.Size(236, 20)
        Me.txt_SkyConditions.TabIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btn_WindDir_Down)
        Me.GroupBox5.Controls.Add(Me.btn_WindDir_Up)
        Me.GroupBox5.Controls.Add(Me.btn_Add_WindDir)
        Me.GroupBox5.Controls.Add(Me.txt_WindDir)
        Me.GroupBox5.Controls.Add(Me.lst_WindDir)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Wind Direction:"
        '
        'txt_WindDir
        '
        Me.txt_WindDir.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_WindDir.Location = New System.Drawing.Point(6, 168)
        Me.txt_WindDir.MaxLength = 30
        Me.txt_WindDir.Name = "txt_WindDir"
        Me.txt_WindDir.Size = New System.Drawing.Size(236, 20)
        Me.txt_WindDir.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btn_SoilConditions_Down)
        Me.GroupBox6.Controls.Add(Me.btn_SoilConditions_Up)
        Me.GroupBox6.Controls.Add(Me.btn_Add_SoilConditions)
        Me.GroupBox6.Controls.Add(Me.txt_SoilConditions)
        Me.GroupBox6.Controls.Add(Me.lst_SoilConditions)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 216)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Soil Conditions:"
        '
        'txt_SoilConditions
        '
        Me.txt_SoilConditions.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_SoilConditions.Location = New System.Drawing.Point(6, 168)
        Me.txt_SoilConditions.MaxLength = 30
        Me.txt_SoilConditions.Name = "txt_SoilConditions"
        Me.txt_SoilConditions.Size = New System.Drawing.Size(236, 20)
        Me.txt_SoilConditions.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(61, 420)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(624, 39)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btn_SoilType_Down)
        Me.GroupBox7.Controls.Add(Me.btn_SoilType_Up)
        Me.GroupBox7.Controls.Add(Me.btn_Add_SoilType)
        Me.GroupBox7.Controls.Add(Me.txt_SoilType)
        Me.GroupBox7.Controls.Add(Me.lst_SoilType)
        Me.GroupBox7.Location = New System.Drawing.Point(350, 216)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox7.TabIndex = 12
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Soil Type:"
        '
        'txt_SoilType
        '
        Me.txt_SoilType.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_SoilType.Location = New System.Drawing.Point(6, 168)
        Me.txt_SoilType.MaxLength = 30
        Me.txt_SoilType.Name = "txt_SoilType"
        Me.txt_SoilType.Size = New System.Drawing.Size(236, 20)
        Me.txt_SoilType.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(9, 420)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 43)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'tabTab4
        '
        Me.tabTab4.BackColor = System.Drawing.SystemColors.Control
        Me.tabTab4.Controls.Add(Me.GroupBox12)
        Me.tabTab4.Controls.Add(Me.GroupBox13)
        Me.tabTab4.Controls.Add(Me.GroupBox14)
        Me.tabTab4.Controls.Add(Me.Label4)
        Me.tabTab4.Controls.Add(Me.GroupBox15)
        Me.tabTab4.Controls.Add(Me.PictureBox4)
        Me.tabTab4.Location = New System.Drawing.Point(4, 22)
        Me.tabTab4.Name = "tabTab4"
        Me.tabTab4.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTab4.Size = New System.Drawing.Size(693, 470)
        Me.tabTab4.TabIndex = 3
        Me.tabTab4.Text = "Crop / Application / Pests"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.btn_AppMaterial_Down)
        Me.GroupBox12.Controls.Add(Me.btn_AppMaterial_Up)
        Me.GroupBox12.Controls.Add(Me.btn_Add_AppMaterial)
        Me.GroupBox12.Controls.Add(Me.txt_AppMaterial)
        Me.GroupBox12.Controls.Add(Me.lst_AppMaterial)
        Me.GroupBox12.Location = New System.Drawing.Point(350, 16)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox12.TabIndex = 16
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Application Material:"
        '
        'txt_AppMaterial
        '
        Me.txt_AppMaterial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_AppMaterial.Location = New System.Drawing.Point(6, 168)
        Me.txt_AppMaterial.MaxLength = 30
        Me.txt_AppMaterial.Name = "txt_AppMaterial"
        Me.txt_AppMaterial.Size = New System.Drawing.Size(236, 20)
        Me.txt_AppMaterial.TabIndex = 1
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.btn_AppMethod_Down)
        Me.GroupBox13.Controls.Add(Me.btn_AppMethod_Up)
        Me.GroupBox13.Controls.Add(Me.btn_Add_AppMethod)
        Me.GroupBox13.Controls.Add(Me.txt_AppMethod)
        Me.GroupBox13.Controls.Add(Me.lst_AppMethod)
        Me.GroupBox13.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Application Method:"
        '
        'txt_AppMethod
        '
        Me.txt_AppMethod.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_AppMethod.Location = New System.Drawing.Point(6, 168)
        Me.txt_AppMethod.MaxLength = 30
        Me.txt_AppMethod.Name = "txt_AppMethod"
        Me.txt_AppMethod.Size = New System.Drawing.Size(236, 20)
        Me.txt_AppMethod.TabIndex = 1
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.btn_Crop_Down)
        Me.GroupBox14.Controls.Add(Me.btn_Crop_Up)
        Me.GroupBox14.Controls.Add(Me.btn_Add_Crop)
        Me.GroupBox14.Controls.Add(Me.txt_Crop)
        Me.GroupBox14.Controls.Add(Me.lst_Crop)
        Me.GroupBox14.Location = New System.Drawing.Point(9, 216)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox14.TabIndex = 17
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Crop:"
        '
        'txt_Crop
        '
        Me.txt_Crop.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Crop.Location = New System.Drawing.Point(6, 168)
        Me.txt_Crop.MaxLength = 30
        Me.txt_Crop.Name = "txt_Crop"
        Me.txt_Crop.Size = New System.Drawing.Size(236, 20)
        Me.txt_Crop.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(61, 420)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(624, 39)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.btn_TargetPests_Down)
        Me.GroupBox15.Controls.Add(Me.btn_TargetPests_Up)
        Me.GroupBox15.Controls.Add(Me.btn_Add_TargetPests)
        Me.GroupBox15.Controls.Add(Me.txt_TargetPests)
        Me.GroupBox15.Controls.Add(Me.lst_TargetPests)
        Me.GroupBox15.Location = New System.Drawing.Point(350, 216)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox15.TabIndex = 18
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Pests:"
        '
        'txt_TargetPests
        '
        Me.txt_TargetPests.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_TargetPests.Location = New System.Drawing.Point(6, 168)
        Me.txt_TargetPests.MaxLength = 30
        Me.txt_TargetPests.Name = "txt_TargetPests"
        Me.txt_TargetPests.Size = New System.Drawing.Size(236, 20)
        Me.txt_TargetPests.TabIndex = 1
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(9, 420)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(49, 43)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        '
        'tabTab5
        '
        Me.tabTab5.BackColor = System.Drawing.SystemColors.Control
        Me.tabTab5.Controls.Add(Me.Label3)
        Me.tabTab5.Controls.Add(Me.PictureBox3)
        Me.tabTab5.Controls.Add(Me.GroupBox8)
        Me.tabTab5.Controls.Add(Me.GroupBox9)
        Me.tabTab5.Controls.Add(Me.GroupBox10)
        Me.tabTab5.Controls.Add(Me.GroupBox11)
        Me.tabTab5.Location = New System.Drawing.Point(4, 22)
        Me.tabTab5.Name = "tabTab5"
        Me.tabTab5.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTab5.Size = New System.Drawing.Size(693, 470)
        Me.tabTab5.TabIndex = 4
        Me.tabTab5.Text = "Custom"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(61, 420)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(624, 39)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Add up to 20 Custom 1, Custom 2, Custom 3 && Custom 4 values. Values can be a maxi" & _
            "mum of 30 characters long && are automatically capitalized. Valid characters are" & _
            " [A-Z] [0-9] _ ! - $ % ( ) and Space."
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(9, 420)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 43)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 15
        Me.PictureBox3.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.btn_Custom2_Down)
        Me.GroupBox8.Controls.Add(Me.btn_Custom2_Up)
        Me.GroupBox8.Controls.Add(Me.btn_Add_Custom2)
        Me.GroupBox8.Controls.Add(Me.txt_Custom2)
        Me.GroupBox8.Controls.Add(Me.lst_Custom2)
        Me.GroupBox8.Location = New System.Drawing.Point(350, 16)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Custom 2:"
        '
        'txt_Custom2
        '
        Me.txt_Custom2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Custom2.Location = New System.Drawing.Point(6, 168)
        Me.txt_Custom2.MaxLength = 30
        Me.txt_Custom2.Name = "txt_Custom2"
        Me.txt_Custom2.Size = New System.Drawing.Size(236, 20)
        Me.txt_Custom2.TabIndex = 1
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btn_Custom1_Down)
        Me.GroupBox9.Controls.Add(Me.btn_Custom1_Up)
        Me.GroupBox9.Controls.Add(Me.btn_Add_Custom1)
        Me.GroupBox9.Controls.Add(Me.txt_Custom1)
        Me.GroupBox9.Controls.Add(Me.lst_Custom1)
        Me.GroupBox9.Location = New System.Drawing.Point(9, 16)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Custom 1:"
        '
        'txt_Custom1
        '
        Me.txt_Custom1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Custom1.Location = New System.Drawing.Point(6, 168)
        Me.txt_Custom1.MaxLength = 30
        Me.txt_Custom1.Name = "txt_Custom1"
        Me.txt_Custom1.Size = New System.Drawing.Size(236, 20)
        Me.txt_Custom1.TabIndex = 1
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.btn_Custom3_Down)
        Me.GroupBox10.Controls.Add(Me.btn_Custom3_Up)
        Me.GroupBox10.Controls.Add(Me.btn_Add_Custom3)
        Me.GroupBox10.Controls.Add(Me.txt_Custom3)
        Me.GroupBox10.Controls.Add(Me.lst_Custom3)
        Me.GroupBox10.Location = New System.Drawing.Point(9, 216)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox10.TabIndex = 7
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Custom 3:"
        '
        'txt_Custom3
        '
        Me.txt_Custom3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Custom3.Location = New System.Drawing.Point(6, 168)
        Me.txt_Custom3.MaxLength = 30
        Me.txt_Custom3.Name = "txt_Custom3"
        Me.txt_Custom3.Size = New System.Drawing.Size(236, 20)
        Me.txt_Custom3.TabIndex = 1
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.btn_Custom4_Down)
        Me.GroupBox11.Controls.Add(Me.btn_Custom4_Up)
        Me.GroupBox11.Controls.Add(Me.btn_Add_Custom4)
        Me.GroupBox11.Controls.Add(Me.txt_Custom4)
        Me.GroupBox11.Controls.Add(Me.lst_Custom4)
        Me.GroupBox11.Location = New System.Drawing.Point(350, 216)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(335, 194)
        Me.GroupBox11.TabIndex = 8
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Custom 4:"
        '
        'txt_Custom4
        '
        Me.txt_Custom4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Custom4.Location = New System.Drawing.Point(6, 168)
        Me.txt_Custom4.MaxLength = 30
        Me.txt_Custom4.Name = "txt_Custom4"
        Me.txt_Custom4.Size = New System.Drawing.Size(236, 20)
        Me.txt_Custom4.TabIndex = 1
        '
        'rad250
        '
        Me.rad250.AutoSize = True
        Me.rad250.Checked = True
        Me.rad250.Location = New System.Drawing.Point(19, 526)
        Me.rad250.Name = "rad250"
        Me.rad250.Size = New System.Drawing.Size(91, 17)
        Me.rad250.TabIndex = 11
        Me.rad250.TabStop = True
        Me.rad250.Text = "EZ-Guide 250"
        Me.rad250.UseVisualStyleBackColor = True
        '
        'rad500
        '
        Me.rad500.AutoSize = True
        Me.rad500.Location = New System.Drawing.Point(133, 526)
        Me.rad500.Name = "rad500"
        Me.rad500.Size = New System.Drawing.Size(91, 17)
        Me.rad500.TabIndex = 12
        Me.rad500.Text = "EZ-Guide 500"
        Me.rad500.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(460, 523)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 13
        Me.btnClear.Text = "Clear All..."
        Me.ToolTip1.SetToolTip(Me.btnClear, "Load an existing names configuration for editing")
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'configurator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 553)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.rad500)
        Me.Controls.Add(Me.rad250)
        Me.Controls.Add(Me.tabTabs)
        Me.Controls.Add(Me.btnDummy)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "configurator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EZ-Guide 250 / 500 Name Creation Utility"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.grpClient.ResumeLayout(False)
        Me.grpClient.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTabs.ResumeLayout(False)
        Me.tabCFFE.ResumeLayout(False)
        Me.tabTab2.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTab3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTab4.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTab5.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
