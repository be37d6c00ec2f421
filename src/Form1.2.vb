Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.TabPage_datasecurity = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.datasecurity_sidemenu = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.datasecurity_menu_advance_explorer = New System.Windows.Forms.Panel()
        Me.lable_advncexplrr = New System.Windows.Forms.Label()
        Me.datasecurity_menu_prmsn = New System.Windows.Forms.Panel()
        Me.lable_syshidden = New System.Windows.Forms.Label()
        Me.datasecurity_menu_syshide = New System.Windows.Forms.Panel()
        Me.Label_filepermsn = New System.Windows.Forms.Label()
        Me.datasecurity_menu_ADS = New System.Windows.Forms.Panel()
        Me.Label_ads = New System.Windows.Forms.Label()
        Me.arrowleft = New System.Windows.Forms.PictureBox()
        Me.datasecurity_menu_stegnographi = New System.Windows.Forms.Panel()
        Me.lable_stegnographi = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.datasecuriy_main_panel_syshide = New System.Windows.Forms.Panel()
        Me.datasecurity_main_panel_filepermission = New System.Windows.Forms.Panel()
        Me.datasecurity_main_panel_steagnography = New System.Windows.Forms.Panel()
        Me.datasecurity_main_panel_ADS = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Ads_textbox5 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Ads_textbox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Ads_textbox1 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.stego_textbox4 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.stego_textbox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.stego_textbox3 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.stego_textbox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.folder_fullc = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.folder_none = New System.Windows.Forms.RadioButton()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.fileprmsn_textbox4 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.file_none = New System.Windows.Forms.RadioButton()
        Me.file_fullc = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.fileprmsn_textbox2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.fileprmsn_textbox3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.fileprmsn_textbox1 = New System.Windows.Forms.TextBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.syshide_textbox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.syshide_textbox2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.syshide_btn1 = New System.Windows.Forms.Button()
        Me.syshide_textbox1 = New System.Windows.Forms.TextBox()
        Me.arrowright = New System.Windows.Forms.PictureBox()
        Me.arrowup = New System.Windows.Forms.PictureBox()
        Me.datasecurity_help_Panel = New System.Windows.Forms.Panel()
        Me.help_panel_text = New System.Windows.Forms.Panel()
        Me.RichText_ADS = New System.Windows.Forms.RichTextBox()
        Me.RichText_stegno = New System.Windows.Forms.RichTextBox()
        Me.RichText_fileprmissions = New System.Windows.Forms.RichTextBox()
        Me.RichText_syshide = New System.Windows.Forms.RichTextBox()
        Me.Help = New System.Windows.Forms.PictureBox()
        Me.help_Smile = New System.Windows.Forms.PictureBox()
        Me.arrowdown = New System.Windows.Forms.PictureBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_datasecurity.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.datasecurity_sidemenu.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.datasecurity_menu_advance_explorer.SuspendLayout()
        Me.datasecurity_menu_prmsn.SuspendLayout()
        Me.datasecurity_menu_syshide.SuspendLayout()
        Me.datasecurity_menu_ADS.SuspendLayout()
        CType(Me.arrowleft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.datasecurity_menu_stegnographi.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.datasecuriy_main_panel_syshide.SuspendLayout()
        Me.datasecurity_main_panel_filepermission.SuspendLayout()
        Me.datasecurity_main_panel_steagnography.SuspendLayout()
        Me.datasecurity_main_panel_ADS.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.arrowright, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.arrowup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.datasecurity_help_Panel.SuspendLayout()
        Me.help_panel_text.SuspendLayout()
        CType(Me.Help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.help_Smile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.arrowdown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer3.Size = New System.Drawing.Size(780, 480)
        Me.SplitContainer3.SplitterDistance = 168
        Me.SplitContainer3.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(166, 478)
        Me.Panel2.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(0, 168)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(160, 33)
        Me.Panel3.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Location = New System.Drawing.Point(33, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Advance Explorer"
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Location = New System.Drawing.Point(0, 268)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(160, 33)
        Me.Panel4.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.Location = New System.Drawing.Point(42, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "System Hidden"
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Location = New System.Drawing.Point(0, 219)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(160, 33)
        Me.Panel5.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.Location = New System.Drawing.Point(42, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 21)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "File Permission"
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Location = New System.Drawing.Point(0, 64)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(160, 33)
        Me.Panel6.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label8.Location = New System.Drawing.Point(42, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(109, 21)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "ADS                 "
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(129, -1)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(37, 33)
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Location = New System.Drawing.Point(0, 116)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(160, 33)
        Me.Panel7.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label9.Location = New System.Drawing.Point(42, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 21)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "steganography"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.Panel8)
        Me.SplitContainer4.Panel1.Controls.Add(Me.PictureBox16)
        Me.SplitContainer4.Panel1.Controls.Add(Me.PictureBox17)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.Panel13)
        Me.SplitContainer4.Size = New System.Drawing.Size(606, 478)
        Me.SplitContainer4.SplitterDistance = 397
        Me.SplitContainer4.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.LinkLabel4)
        Me.Panel8.Controls.Add(Me.PictureBox13)
        Me.Panel8.Controls.Add(Me.PictureBox14)
        Me.Panel8.Controls.Add(Me.PictureBox15)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Controls.Add(Me.Button19)
        Me.Panel8.Controls.Add(Me.TextBox12)
        Me.Panel8.Controls.Add(Me.Button20)
        Me.Panel8.Controls.Add(Me.TextBox13)
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Controls.Add(Me.Label41)
        Me.Panel8.Controls.Add(Me.Button21)
        Me.Panel8.Controls.Add(Me.TextBox14)
        Me.Panel8.Location = New System.Drawing.Point(43, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(524, 398)
        Me.Panel8.TabIndex = 5
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.Panel12)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Controls.Add(Me.TextBox8)
        Me.Panel9.Controls.Add(Me.Label33)
        Me.Panel9.Controls.Add(Me.RadioButton3)
        Me.Panel9.Controls.Add(Me.RadioButton4)
        Me.Panel9.Controls.Add(Me.Label34)
        Me.Panel9.Controls.Add(Me.Label35)
        Me.Panel9.Controls.Add(Me.TextBox9)
        Me.Panel9.Controls.Add(Me.Label36)
        Me.Panel9.Controls.Add(Me.PictureBox12)
        Me.Panel9.Controls.Add(Me.Button17)
        Me.Panel9.Controls.Add(Me.TextBox10)
        Me.Panel9.Controls.Add(Me.Label37)
        Me.Panel9.Controls.Add(Me.Label38)
        Me.Panel9.Controls.Add(Me.Button18)
        Me.Panel9.Controls.Add(Me.TextBox11)
        Me.Panel9.Controls.Add(Me.LinkLabel3)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(524, 398)
        Me.Panel9.TabIndex = 23
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.Label27)
        Me.Panel10.Controls.Add(Me.TextBox4)
        Me.Panel10.Controls.Add(Me.Label28)
        Me.Panel10.Controls.Add(Me.Button14)
        Me.Panel10.Controls.Add(Me.TextBox5)
        Me.Panel10.Controls.Add(Me.PictureBox10)
        Me.Panel10.Controls.Add(Me.Button15)
        Me.Panel10.Controls.Add(Me.TextBox6)
        Me.Panel10.Controls.Add(Me.Label29)
        Me.Panel10.Controls.Add(Me.Label30)
        Me.Panel10.Controls.Add(Me.Button16)
        Me.Panel10.Controls.Add(Me.TextBox7)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(524, 398)
        Me.Panel10.TabIndex = 34
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Controls.Add(Me.Button2)
        Me.Panel11.Controls.Add(Me.TextBox1)
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Controls.Add(Me.Button10)
        Me.Panel11.Controls.Add(Me.TextBox2)
        Me.Panel11.Controls.Add(Me.PictureBox9)
        Me.Panel11.Controls.Add(Me.Label23)
        Me.Panel11.Controls.Add(Me.Button13)
        Me.Panel11.Controls.Add(Me.TextBox3)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(524, 398)
        Me.Panel11.TabIndex = 35
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(185, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Select program for opening hidden file"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(393, 261)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(107, 38)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "Browse"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox1.Location = New System.Drawing.Point(10, 261)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(362, 38)
        Me.TextBox1.TabIndex = 24
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(17, 122)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(97, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Select File To Hide"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(398, 152)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(107, 38)
        Me.Button10.TabIndex = 14
        Me.Button10.Text = "Browse"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox2.Location = New System.Drawing.Point(15, 150)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(362, 38)
        Me.TextBox2.TabIndex = 13
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(447, 321)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox9.TabIndex = 12
        Me.PictureBox9.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(16, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Select File"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(397, 45)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(107, 38)
        Me.Button13.TabIndex = 1
        Me.Button13.Text = "Browse"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox3.Location = New System.Drawing.Point(14, 45)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(362, 38)
        Me.TextBox3.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(319, 241)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(47, 13)
        Me.Label27.TabIndex = 17
        Me.Label27.Text = "Save As"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox4.Location = New System.Drawing.Point(335, 268)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(167, 38)
        Me.TextBox4.TabIndex = 16
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(14, 135)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(97, 13)
        Me.Label28.TabIndex = 15
        Me.Label28.Text = "Select File To Hide"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(395, 163)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(107, 38)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "Browse"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox5.Location = New System.Drawing.Point(12, 163)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(362, 38)
        Me.TextBox5.TabIndex = 13
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(431, 331)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox10.TabIndex = 12
        Me.PictureBox10.TabStop = False
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(198, 268)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(107, 38)
        Me.Button15.TabIndex = 5
        Me.Button15.Text = "Browse"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox6.Location = New System.Drawing.Point(12, 268)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(165, 38)
        Me.TextBox6.TabIndex = 4
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(16, 239)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(106, 13)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Select Path To Save"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(56, 13)
        Me.Label30.TabIndex = 2
        Me.Label30.Text = "Select File"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(396, 56)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(107, 38)
        Me.Button16.TabIndex = 1
        Me.Button16.Text = "Browse"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox7.Location = New System.Drawing.Point(13, 56)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(362, 38)
        Me.TextBox7.TabIndex = 0
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.RadioButton1)
        Me.Panel12.Controls.Add(Me.Label31)
        Me.Panel12.Controls.Add(Me.RadioButton2)
        Me.Panel12.Controls.Add(Me.PictureBox11)
        Me.Panel12.Location = New System.Drawing.Point(15, 300)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(506, 85)
        Me.Panel12.TabIndex = 33
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(131, 17)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Full Control"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(3, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 13)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "Select Permission"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Location = New System.Drawing.Point(247, 17)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton2.TabIndex = 29
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "None"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = CType(resources.GetObject("PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(417, 8)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox11.TabIndex = 13
        Me.PictureBox11.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(316, 216)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(83, 13)
        Me.Label32.TabIndex = 25
        Me.Label32.Text = "Enter Username"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox8.Location = New System.Drawing.Point(327, 248)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(99, 38)
        Me.TextBox8.TabIndex = 24
        Me.TextBox8.Text = "everyone"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(299, 237)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 21)
        Me.Label33.TabIndex = 23
        Me.Label33.Text = "+"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(262, 149)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton3.TabIndex = 22
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "None"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(149, 149)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton4.TabIndex = 21
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Full Control"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(18, 149)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 13)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "Select Permission"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(311, 47)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(83, 13)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "Enter Username"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox9.Location = New System.Drawing.Point(327, 79)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(99, 38)
        Me.TextBox9.TabIndex = 15
        Me.TextBox9.Text = "everyone"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(299, 87)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 21)
        Me.Label36.TabIndex = 14
        Me.Label36.Text = "+"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = CType(resources.GetObject("PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(432, 132)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox12.TabIndex = 12
        Me.PictureBox12.TabStop = False
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(183, 249)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(107, 38)
        Me.Button17.TabIndex = 5
        Me.Button17.Text = "Browse"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox10.Location = New System.Drawing.Point(3, 248)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(167, 38)
        Me.TextBox10.TabIndex = 4
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(12, 218)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(69, 13)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Select Folder"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(15, 47)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 13)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Select File"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(186, 79)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(107, 38)
        Me.Button18.TabIndex = 1
        Me.Button18.Text = "Browse"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox11.Location = New System.Drawing.Point(3, 78)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(167, 38)
        Me.TextBox11.TabIndex = 0
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.LawnGreen
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkColor = System.Drawing.Color.DarkCyan
        Me.LinkLabel3.Location = New System.Drawing.Point(389, 16)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(109, 13)
        Me.LinkLabel3.TabIndex = 35
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Try Advance Explorer"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.ActiveLinkColor = System.Drawing.Color.LawnGreen
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkColor = System.Drawing.Color.DarkCyan
        Me.LinkLabel4.Location = New System.Drawing.Point(392, 15)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(109, 13)
        Me.LinkLabel4.TabIndex = 15
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Try Advance Explorer"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = CType(resources.GetObject("PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(450, 311)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox13.TabIndex = 14
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = CType(resources.GetObject("PictureBox14.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(450, 176)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox14.TabIndex = 13
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = CType(resources.GetObject("PictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(450, 60)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox15.TabIndex = 12
        Me.PictureBox15.TabStop = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(15, 280)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(138, 13)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "Show Files And Folder From"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(322, 311)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(107, 38)
        Me.Button19.TabIndex = 10
        Me.Button19.Text = "Browse"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox12.Location = New System.Drawing.Point(3, 311)
        Me.TextBox12.Multiline = True
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(302, 38)
        Me.TextBox12.TabIndex = 9
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(322, 176)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(107, 38)
        Me.Button20.TabIndex = 5
        Me.Button20.Text = "Browse"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox13.Location = New System.Drawing.Point(3, 176)
        Me.TextBox13.Multiline = True
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(302, 38)
        Me.TextBox13.TabIndex = 4
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(15, 146)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(61, 13)
        Me.Label40.TabIndex = 3
        Me.Label40.Text = "Hide Folder"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(15, 28)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(48, 13)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Hide File"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(322, 59)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(107, 38)
        Me.Button21.TabIndex = 1
        Me.Button21.Text = "Browse"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox14.Location = New System.Drawing.Point(3, 59)
        Me.TextBox14.Multiline = True
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(302, 38)
        Me.TextBox14.TabIndex = 0
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = CType(resources.GetObject("PictureBox16.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(37, 33)
        Me.PictureBox16.TabIndex = 1
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox17.BackgroundImage = CType(resources.GetObject("PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(571, 358)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox17.TabIndex = 4
        Me.PictureBox17.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.PictureBox18)
        Me.Panel13.Controls.Add(Me.PictureBox19)
        Me.Panel13.Controls.Add(Me.PictureBox20)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(604, 75)
        Me.Panel13.TabIndex = 1
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.RichTextBox1)
        Me.Panel14.Controls.Add(Me.RichTextBox2)
        Me.Panel14.Controls.Add(Me.RichTextBox3)
        Me.Panel14.Controls.Add(Me.RichTextBox4)
        Me.Panel14.Location = New System.Drawing.Point(118, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(410, 431)
        Me.Panel14.TabIndex = 7
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.White
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(410, 431)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.White
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(410, 431)
        Me.RichTextBox2.TabIndex = 2
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.Color.White
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox3.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(410, 431)
        Me.RichTextBox3.TabIndex = 1
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.Color.White
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox4.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.Size = New System.Drawing.Size(410, 431)
        Me.RichTextBox4.TabIndex = 0
        Me.RichTextBox4.Text = resources.GetString("RichTextBox4.Text")
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.InitialImage = Nothing
        Me.PictureBox18.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(112, 70)
        Me.PictureBox18.TabIndex = 0
        Me.PictureBox18.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox19.BackgroundImage = CType(resources.GetObject("PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(530, -4)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(72, 79)
        Me.PictureBox19.TabIndex = 6
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(572, 0)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(33, 37)
        Me.PictureBox20.TabIndex = 5
        Me.PictureBox20.TabStop = False
        Me.PictureBox20.Visible = False
        '
        'TabPage_datasecurity
        '
        Me.TabPage_datasecurity.BackColor = System.Drawing.Color.White
        Me.TabPage_datasecurity.Controls.Add(Me.SplitContainer1)
        Me.TabPage_datasecurity.Location = New System.Drawing.Point(4, 26)
        Me.TabPage_datasecurity.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage_datasecurity.Name = "TabPage_datasecurity"
        Me.TabPage_datasecurity.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage_datasecurity.Size = New System.Drawing.Size(784, 484)
        Me.TabPage_datasecurity.TabIndex = 0
        Me.TabPage_datasecurity.Text = "Data Hiding"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 2)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.datasecurity_sidemenu)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(780, 480)
        Me.SplitContainer1.SplitterDistance = 168
        Me.SplitContainer1.TabIndex = 0
        '
        'datasecurity_sidemenu
        '
        Me.datasecurity_sidemenu.BackColor = System.Drawing.Color.Transparent
        Me.datasecurity_sidemenu.Controls.Add(Me.Panel15)
        Me.datasecurity_sidemenu.Controls.Add(Me.ListBox1)
        Me.datasecurity_sidemenu.Controls.Add(Me.datasecurity_menu_advance_explorer)
        Me.datasecurity_sidemenu.Controls.Add(Me.datasecurity_menu_prmsn)
        Me.datasecurity_sidemenu.Controls.Add(Me.datasecurity_menu_syshide)
        Me.datasecurity_sidemenu.Controls.Add(Me.datasecurity_menu_ADS)
        Me.datasecurity_sidemenu.Controls.Add(Me.arrowleft)
        Me.datasecurity_sidemenu.Controls.Add(Me.datasecurity_menu_stegnographi)
        Me.datasecurity_sidemenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datasecurity_sidemenu.Location = New System.Drawing.Point(0, 0)
        Me.datasecurity_sidemenu.Name = "datasecurity_sidemenu"
        Me.datasecurity_sidemenu.Size = New System.Drawing.Size(166, 478)
        Me.datasecurity_sidemenu.TabIndex = 0
        '
        'Panel15
        '
        Me.Panel15.BackgroundImage = CType(resources.GetObject("Panel15.BackgroundImage"), System.Drawing.Image)
        Me.Panel15.Controls.Add(Me.Label42)
        Me.Panel15.Location = New System.Drawing.Point(0, 394)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(160, 53)
        Me.Panel15.TabIndex = 7
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label42.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label42.Location = New System.Drawing.Point(35, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(129, 20)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Change Password"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Location = New System.Drawing.Point(125, 454)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(40, 21)
        Me.ListBox1.TabIndex = 6
        Me.ListBox1.Visible = False
        '
        'datasecurity_menu_advance_explorer
        '
        Me.datasecurity_menu_advance_explorer.BackgroundImage = CType(resources.GetObject("datasecurity_menu_advance_explorer.BackgroundImage"), System.Drawing.Image)
        Me.datasecurity_menu_advance_explorer.Controls.Add(Me.lable_advncexplrr)
        Me.datasecurity_menu_advance_explorer.Location = New System.Drawing.Point(0, 185)
        Me.datasecurity_menu_advance_explorer.Name = "datasecurity_menu_advance_explorer"
        Me.datasecurity_menu_advance_explorer.Size = New System.Drawing.Size(160, 53)
        Me.datasecurity_menu_advance_explorer.TabIndex = 7
        '
        'lable_advncexplrr
        '
        Me.lable_advncexplrr.AutoSize = True
        Me.lable_advncexplrr.BackColor = System.Drawing.Color.Transparent
        Me.lable_advncexplrr.Font = New System.Drawing.Font("Segoe UI Semibold", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lable_advncexplrr.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lable_advncexplrr.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lable_advncexplrr.Location = New System.Drawing.Point(35, 26)
        Me.lable_advncexplrr.Name = "lable_advncexplrr"
        Me.lable_advncexplrr.Size = New System.Drawing.Size(130, 20)
        Me.lable_advncexplrr.TabIndex = 2
        Me.lable_advncexplrr.Text = "Advance Explorer"
        '
        'datasecurity_menu_prmsn
        '
        Me.datasecurity_menu_prmsn.BackgroundImage = CType(resources.GetObject("datasecurity_menu_prmsn.BackgroundImage"), System.Drawing.Image)
        Me.datasecurity_menu_prmsn.Controls.Add(Me.lable_syshidden)
        Me.datasecurity_menu_prmsn.Location = New System.Drawing.Point(0, 323)
        Me.datasecurity_menu_prmsn.Name = "datasecurity_menu_prmsn"
        Me.datasecurity_menu_prmsn.Size = New System.Drawing.Size(160, 53)
        Me.datasecurity_menu_prmsn.TabIndex = 6
        '
        'lable_syshidden
        '
        Me.lable_syshidden.AutoSize = True
        Me.lable_syshidden.BackColor = System.Drawing.Color.Transparent
        Me.lable_syshidden.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lable_syshidden.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lable_syshidden.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lable_syshidden.Location = New System.Drawing.Point(39, 22)
        Me.lable_syshidden.Name = "lable_syshidden"
        Me.lable_syshidden.Size = New System.Drawing.Size(121, 21)
        Me.lable_syshidden.TabIndex = 2
        Me.lable_syshidden.Text = "System Hidden"
        '
        'datasecurity_menu_syshide
        '
        Me.datasecurity_menu_syshide.BackgroundImage = CType(resources.GetObject("datasecurity_menu_syshide.BackgroundImage"), System.Drawing.Image)
        Me.datasecurity_menu_syshide.Controls.Add(Me.Label_filepermsn)
        Me.datasecurity_menu_syshide.Location = New System.Drawing.Point(0, 253)
        Me.datasecurity_menu_syshide.Name = "datasecurity_menu_syshide"
        Me.datasecurity_menu_syshide.Size = New System.Drawing.Size(160, 53)
        Me.datasecurity_menu_syshide.TabIndex = 5
        '
        'Label_filepermsn
        '
        Me.Label_filepermsn.AutoSize = True
        Me.Label_filepermsn.BackColor = System.Drawing.Color.Transparent
        Me.Label_filepermsn.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_filepermsn.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label_filepermsn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_filepermsn.Location = New System.Drawing.Point(42, 26)
        Me.Label_filepermsn.Name = "Label_filepermsn"
        Me.Label_filepermsn.Size = New System.Drawing.Size(118, 21)
        Me.Label_filepermsn.TabIndex = 2
        Me.Label_filepermsn.Text = "File Permission"
        '
        'datasecurity_menu_ADS
        '
        Me.datasecurity_menu_ADS.BackgroundImage = CType(resources.GetObject("datasecurity_menu_ADS.BackgroundImage"), System.Drawing.Image)
        Me.datasecurity_menu_ADS.Controls.Add(Me.Label_ads)
        Me.datasecurity_menu_ADS.Location = New System.Drawing.Point(0, 51)
        Me.datasecurity_menu_ADS.Name = "datasecurity_menu_ADS"
        Me.datasecurity_menu_ADS.Size = New System.Drawing.Size(160, 53)
        Me.datasecurity_menu_ADS.TabIndex = 4
        '
        'Label_ads
        '
        Me.Label_ads.AutoSize = True
        Me.Label_ads.BackColor = System.Drawing.Color.Transparent
        Me.Label_ads.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ads.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label_ads.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label_ads.Location = New System.Drawing.Point(48, 26)
        Me.Label_ads.Name = "Label_ads"
        Me.Label_ads.Size = New System.Drawing.Size(109, 21)
        Me.Label_ads.TabIndex = 2
        Me.Label_ads.Text = "ADS                 "
        '
        'arrowleft
        '
        Me.arrowleft.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.arrowleft.BackgroundImage = CType(resources.GetObject("arrowleft.BackgroundImage"), System.Drawing.Image)
        Me.arrowleft.Location = New System.Drawing.Point(129, -1)
        Me.arrowleft.Name = "arrowleft"
        Me.arrowleft.Size = New System.Drawing.Size(37, 33)
        Me.arrowleft.TabIndex = 0
        Me.arrowleft.TabStop = False
        '
        'datasecurity_menu_stegnographi
        '
        Me.datasecurity_menu_stegnographi.BackgroundImage = CType(resources.GetObject("datasecurity_menu_stegnographi.BackgroundImage"), System.Drawing.Image)
        Me.datasecurity_menu_stegnographi.Controls.Add(Me.lable_stegnographi)
        Me.datasecurity_menu_stegnographi.Location = New System.Drawing.Point(0, 117)
        Me.datasecurity_menu_stegnographi.Name = "datasecurity_menu_stegnographi"
        Me.datasecurity_menu_stegnographi.Size = New System.Drawing.Size(160, 53)
        Me.datasecurity_menu_stegnographi.TabIndex = 3
        '
        'lable_stegnographi
        '
        Me.lable_stegnographi.AutoSize = True
        Me.lable_stegnographi.BackColor = System.Drawing.Color.Transparent
        Me.lable_stegnographi.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lable_stegnographi.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.lable_stegnographi.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lable_stegnographi.Location = New System.Drawing.Point(41, 26)
        Me.lable_stegnographi.Name = "lable_stegnographi"
        Me.lable_stegnographi.Size = New System.Drawing.Size(122, 21)
        Me.lable_stegnographi.TabIndex = 2
        Me.lable_stegnographi.Text = "Steganography"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.datasecuriy_main_panel_syshide)
        Me.SplitContainer2.Panel1.Controls.Add(Me.arrowright)
        Me.SplitContainer2.Panel1.Controls.Add(Me.arrowup)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.datasecurity_help_Panel)
        Me.SplitContainer2.Size = New System.Drawing.Size(608, 480)
        Me.SplitContainer2.SplitterDistance = 403
        Me.SplitContainer2.TabIndex = 0
        '
        'datasecuriy_main_panel_syshide
        '
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.datasecurity_main_panel_filepermission)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.LinkLabel1)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.PictureBox3)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.PictureBox2)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.PictureBox1)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.Label7)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.Button3)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.syshide_textbox3)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.Button1)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.syshide_textbox2)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.Label5)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.Label4)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.syshide_btn1)
        Me.datasecuriy_main_panel_syshide.Controls.Add(Me.syshide_textbox1)
        Me.datasecuriy_main_panel_syshide.Location = New System.Drawing.Point(43, 0)
        Me.datasecuriy_main_panel_syshide.Name = "datasecuriy_main_panel_syshide"
        Me.datasecuriy_main_panel_syshide.Size = New System.Drawing.Size(524, 398)
        Me.datasecuriy_main_panel_syshide.TabIndex = 5
        '
        'datasecurity_main_panel_filepermission
        '
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.datasecurity_main_panel_steagnography)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Panel1)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Label14)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.fileprmsn_textbox4)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Label15)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.file_none)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.file_fullc)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Label13)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Label12)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.fileprmsn_textbox2)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Label11)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.PictureBox8)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Button6)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.fileprmsn_textbox3)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Label16)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Label17)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.Button7)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.fileprmsn_textbox1)
        Me.datasecurity_main_panel_filepermission.Controls.Add(Me.LinkLabel2)
        Me.datasecurity_main_panel_filepermission.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datasecurity_main_panel_filepermission.Location = New System.Drawing.Point(0, 0)
        Me.datasecurity_main_panel_filepermission.Name = "datasecurity_main_panel_filepermission"
        Me.datasecurity_main_panel_filepermission.Size = New System.Drawing.Size(524, 398)
        Me.datasecurity_main_panel_filepermission.TabIndex = 23
        '
        'datasecurity_main_panel_steagnography
        '
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.datasecurity_main_panel_ADS)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.Label20)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.stego_textbox4)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.Label19)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.Button8)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.stego_textbox2)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.PictureBox6)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.Button4)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.stego_textbox3)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.Label25)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.Label26)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.Button5)
        Me.datasecurity_main_panel_steagnography.Controls.Add(Me.stego_textbox1)
        Me.datasecurity_main_panel_steagnography.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datasecurity_main_panel_steagnography.Location = New System.Drawing.Point(0, 0)
        Me.datasecurity_main_panel_steagnography.Name = "datasecurity_main_panel_steagnography"
        Me.datasecurity_main_panel_steagnography.Size = New System.Drawing.Size(524, 398)
        Me.datasecurity_main_panel_steagnography.TabIndex = 34
        '
        'datasecurity_main_panel_ADS
        '
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Label1)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Button12)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Ads_textbox5)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Label22)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Button9)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Ads_textbox2)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.PictureBox5)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Label24)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Button11)
        Me.datasecurity_main_panel_ADS.Controls.Add(Me.Ads_textbox1)
        Me.datasecurity_main_panel_ADS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datasecurity_main_panel_ADS.Location = New System.Drawing.Point(0, 0)
        Me.datasecurity_main_panel_ADS.Name = "datasecurity_main_panel_ADS"
        Me.datasecurity_main_panel_ADS.Size = New System.Drawing.Size(524, 398)
        Me.datasecurity_main_panel_ADS.TabIndex = 35
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 233)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 17)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Select program for opening hidden file"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(393, 261)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(107, 38)
        Me.Button12.TabIndex = 25
        Me.Button12.Text = "Browse"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Ads_textbox5
        '
        Me.Ads_textbox5.BackColor = System.Drawing.SystemColors.Info
        Me.Ads_textbox5.Location = New System.Drawing.Point(10, 261)
        Me.Ads_textbox5.Multiline = True
        Me.Ads_textbox5.Name = "Ads_textbox5"
        Me.Ads_textbox5.Size = New System.Drawing.Size(362, 38)
        Me.Ads_textbox5.TabIndex = 24
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(17, 122)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(115, 17)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Select File To Hide"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(398, 152)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(107, 38)
        Me.Button9.TabIndex = 14
        Me.Button9.Text = "Browse"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Ads_textbox2
        '
        Me.Ads_textbox2.BackColor = System.Drawing.SystemColors.Info
        Me.Ads_textbox2.Location = New System.Drawing.Point(15, 150)
        Me.Ads_textbox2.Multiline = True
        Me.Ads_textbox2.Name = "Ads_textbox2"
        Me.Ads_textbox2.Size = New System.Drawing.Size(362, 38)
        Me.Ads_textbox2.TabIndex = 13
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(447, 321)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox5.TabIndex = 12
        Me.PictureBox5.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(16, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 17)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Select File"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(397, 45)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(107, 38)
        Me.Button11.TabIndex = 1
        Me.Button11.Text = "Browse"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Ads_textbox1
        '
        Me.Ads_textbox1.BackColor = System.Drawing.SystemColors.Info
        Me.Ads_textbox1.Location = New System.Drawing.Point(14, 45)
        Me.Ads_textbox1.Multiline = True
        Me.Ads_textbox1.Name = "Ads_textbox1"
        Me.Ads_textbox1.Size = New System.Drawing.Size(362, 38)
        Me.Ads_textbox1.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(319, 241)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 17)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Save As"
        '
        'stego_textbox4
        '
        Me.stego_textbox4.BackColor = System.Drawing.SystemColors.Info
        Me.stego_textbox4.Location = New System.Drawing.Point(335, 268)
        Me.stego_textbox4.Multiline = True
        Me.stego_textbox4.Name = "stego_textbox4"
        Me.stego_textbox4.Size = New System.Drawing.Size(167, 38)
        Me.stego_textbox4.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 17)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Select File To Hide"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(395, 163)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(107, 38)
        Me.Button8.TabIndex = 14
        Me.Button8.Text = "Browse"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'stego_textbox2
        '
        Me.stego_textbox2.BackColor = System.Drawing.SystemColors.Info
        Me.stego_textbox2.Location = New System.Drawing.Point(12, 163)
        Me.stego_textbox2.Multiline = True
        Me.stego_textbox2.Name = "stego_textbox2"
        Me.stego_textbox2.Size = New System.Drawing.Size(362, 38)
        Me.stego_textbox2.TabIndex = 13
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(431, 331)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox6.TabIndex = 12
        Me.PictureBox6.TabStop = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(198, 268)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(107, 38)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Browse"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'stego_textbox3
        '
        Me.stego_textbox3.BackColor = System.Drawing.SystemColors.Info
        Me.stego_textbox3.Location = New System.Drawing.Point(12, 268)
        Me.stego_textbox3.Multiline = True
        Me.stego_textbox3.Name = "stego_textbox3"
        Me.stego_textbox3.Size = New System.Drawing.Size(165, 38)
        Me.stego_textbox3.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(16, 239)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(121, 17)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Select Path To Save"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(15, 28)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(65, 17)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Select File"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(396, 56)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(107, 38)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Browse"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'stego_textbox1
        '
        Me.stego_textbox1.BackColor = System.Drawing.SystemColors.Info
        Me.stego_textbox1.Location = New System.Drawing.Point(13, 56)
        Me.stego_textbox1.Multiline = True
        Me.stego_textbox1.Name = "stego_textbox1"
        Me.stego_textbox1.Size = New System.Drawing.Size(362, 38)
        Me.stego_textbox1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.folder_fullc)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.folder_none)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Location = New System.Drawing.Point(15, 300)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(506, 85)
        Me.Panel1.TabIndex = 33
        '
        'folder_fullc
        '
        Me.folder_fullc.AutoSize = True
        Me.folder_fullc.Location = New System.Drawing.Point(131, 17)
        Me.folder_fullc.Name = "folder_fullc"
        Me.folder_fullc.Size = New System.Drawing.Size(92, 21)
        Me.folder_fullc.TabIndex = 30
        Me.folder_fullc.TabStop = True
        Me.folder_fullc.Text = "Full Control"
        Me.folder_fullc.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(3, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(109, 17)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "Select Permission"
        '
        'folder_none
        '
        Me.folder_none.AutoSize = True
        Me.folder_none.Checked = True
        Me.folder_none.Location = New System.Drawing.Point(247, 17)
        Me.folder_none.Name = "folder_none"
        Me.folder_none.Size = New System.Drawing.Size(58, 21)
        Me.folder_none.TabIndex = 29
        Me.folder_none.TabStop = True
        Me.folder_none.Text = "None"
        Me.folder_none.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(417, 8)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox7.TabIndex = 13
        Me.PictureBox7.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(316, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 17)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Enter Username"
        '
        'fileprmsn_textbox4
        '
        Me.fileprmsn_textbox4.BackColor = System.Drawing.SystemColors.Info
        Me.fileprmsn_textbox4.Location = New System.Drawing.Point(327, 248)
        Me.fileprmsn_textbox4.Multiline = True
        Me.fileprmsn_textbox4.Name = "fileprmsn_textbox4"
        Me.fileprmsn_textbox4.Size = New System.Drawing.Size(99, 38)
        Me.fileprmsn_textbox4.TabIndex = 24
        Me.fileprmsn_textbox4.Text = "everyone"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(299, 237)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 21)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "+"
        '
        'file_none
        '
        Me.file_none.AutoSize = True
        Me.file_none.Checked = True
        Me.file_none.Location = New System.Drawing.Point(262, 149)
        Me.file_none.Name = "file_none"
        Me.file_none.Size = New System.Drawing.Size(58, 21)
        Me.file_none.TabIndex = 22
        Me.file_none.TabStop = True
        Me.file_none.Text = "None"
        Me.file_none.UseVisualStyleBackColor = True
        '
        'file_fullc
        '
        Me.file_fullc.AutoSize = True
        Me.file_fullc.Location = New System.Drawing.Point(149, 149)
        Me.file_fullc.Name = "file_fullc"
        Me.file_fullc.Size = New System.Drawing.Size(92, 21)
        Me.file_fullc.TabIndex = 21
        Me.file_fullc.TabStop = True
        Me.file_fullc.Text = "Full Control"
        Me.file_fullc.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(18, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(109, 17)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Select Permission"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(311, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 17)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Enter Username"
        '
        'fileprmsn_textbox2
        '
        Me.fileprmsn_textbox2.BackColor = System.Drawing.SystemColors.Info
        Me.fileprmsn_textbox2.Location = New System.Drawing.Point(327, 79)
        Me.fileprmsn_textbox2.Multiline = True
        Me.fileprmsn_textbox2.Name = "fileprmsn_textbox2"
        Me.fileprmsn_textbox2.Size = New System.Drawing.Size(99, 38)
        Me.fileprmsn_textbox2.TabIndex = 15
        Me.fileprmsn_textbox2.Text = "everyone"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(299, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 21)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "+"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = CType(resources.GetObject("PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(432, 132)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox8.TabIndex = 12
        Me.PictureBox8.TabStop = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(183, 249)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(107, 38)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "Browse"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'fileprmsn_textbox3
        '
        Me.fileprmsn_textbox3.BackColor = System.Drawing.SystemColors.Info
        Me.fileprmsn_textbox3.Location = New System.Drawing.Point(3, 248)
        Me.fileprmsn_textbox3.Multiline = True
        Me.fileprmsn_textbox3.Name = "fileprmsn_textbox3"
        Me.fileprmsn_textbox3.Size = New System.Drawing.Size(167, 38)
        Me.fileprmsn_textbox3.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 218)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 17)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Select Folder"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 17)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Select File"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(186, 79)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(107, 38)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "Browse"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'fileprmsn_textbox1
        '
        Me.fileprmsn_textbox1.BackColor = System.Drawing.SystemColors.Info
        Me.fileprmsn_textbox1.Location = New System.Drawing.Point(3, 78)
        Me.fileprmsn_textbox1.Multiline = True
        Me.fileprmsn_textbox1.Name = "fileprmsn_textbox1"
        Me.fileprmsn_textbox1.Size = New System.Drawing.Size(167, 38)
        Me.fileprmsn_textbox1.TabIndex = 0
        '
        'LinkLabel2
        '
        Me.LinkLabel2.ActiveLinkColor = System.Drawing.Color.LawnGreen
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkColor = System.Drawing.Color.DarkCyan
        Me.LinkLabel2.Location = New System.Drawing.Point(389, 16)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(132, 17)
        Me.LinkLabel2.TabIndex = 35
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Try Advance Explorer"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.LawnGreen
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.DarkCyan
        Me.LinkLabel1.Location = New System.Drawing.Point(392, 15)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(132, 17)
        Me.LinkLabel1.TabIndex = 15
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Try Advance Explorer"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(450, 311)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox3.TabIndex = 14
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(450, 176)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(450, 60)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(71, 48)
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 280)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 17)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Show Files And Folder From"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(322, 311)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 38)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Browse"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'syshide_textbox3
        '
        Me.syshide_textbox3.BackColor = System.Drawing.SystemColors.Info
        Me.syshide_textbox3.Location = New System.Drawing.Point(3, 311)
        Me.syshide_textbox3.Multiline = True
        Me.syshide_textbox3.Name = "syshide_textbox3"
        Me.syshide_textbox3.Size = New System.Drawing.Size(302, 38)
        Me.syshide_textbox3.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(322, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 38)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Browse"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'syshide_textbox2
        '
        Me.syshide_textbox2.BackColor = System.Drawing.SystemColors.Info
        Me.syshide_textbox2.Location = New System.Drawing.Point(3, 176)
        Me.syshide_textbox2.Multiline = True
        Me.syshide_textbox2.Name = "syshide_textbox2"
        Me.syshide_textbox2.Size = New System.Drawing.Size(302, 38)
        Me.syshide_textbox2.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 17)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Hide Folder"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 17)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Hide File"
        '
        'syshide_btn1
        '
        Me.syshide_btn1.Location = New System.Drawing.Point(322, 59)
        Me.syshide_btn1.Name = "syshide_btn1"
        Me.syshide_btn1.Size = New System.Drawing.Size(107, 38)
        Me.syshide_btn1.TabIndex = 1
        Me.syshide_btn1.Text = "Browse"
        Me.syshide_btn1.UseVisualStyleBackColor = True
        '
        'syshide_textbox1
        '
        Me.syshide_textbox1.BackColor = System.Drawing.SystemColors.Info
        Me.syshide_textbox1.Location = New System.Drawing.Point(3, 59)
        Me.syshide_textbox1.Multiline = True
        Me.syshide_textbox1.Name = "syshide_textbox1"
        Me.syshide_textbox1.Size = New System.Drawing.Size(302, 38)
        Me.syshide_textbox1.TabIndex = 0
        '
        'arrowright
        '
        Me.arrowright.BackgroundImage = CType(resources.GetObject("arrowright.BackgroundImage"), System.Drawing.Image)
        Me.arrowright.Location = New System.Drawing.Point(0, 0)
        Me.arrowright.Name = "arrowright"
        Me.arrowright.Size = New System.Drawing.Size(37, 33)
        Me.arrowright.TabIndex = 1
        Me.arrowright.TabStop = False
        Me.arrowright.Visible = False
        '
        'arrowup
        '
        Me.arrowup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.arrowup.BackgroundImage = CType(resources.GetObject("arrowup.BackgroundImage"), System.Drawing.Image)
        Me.arrowup.Location = New System.Drawing.Point(573, 364)
        Me.arrowup.Name = "arrowup"
        Me.arrowup.Size = New System.Drawing.Size(33, 37)
        Me.arrowup.TabIndex = 4
        Me.arrowup.TabStop = False
        '
        'datasecurity_help_Panel
        '
        Me.datasecurity_help_Panel.Controls.Add(Me.help_panel_text)
        Me.datasecurity_help_Panel.Controls.Add(Me.Help)
        Me.datasecurity_help_Panel.Controls.Add(Me.help_Smile)
        Me.datasecurity_help_Panel.Controls.Add(Me.arrowdown)
        Me.datasecurity_help_Panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.datasecurity_help_Panel.Location = New System.Drawing.Point(0, 0)
        Me.datasecurity_help_Panel.Name = "datasecurity_help_Panel"
        Me.datasecurity_help_Panel.Size = New System.Drawing.Size(606, 71)
        Me.datasecurity_help_Panel.TabIndex = 1
        '
        'help_panel_text
        '
        Me.help_panel_text.Controls.Add(Me.RichText_ADS)
        Me.help_panel_text.Controls.Add(Me.RichText_stegno)
        Me.help_panel_text.Controls.Add(Me.RichText_fileprmissions)
        Me.help_panel_text.Controls.Add(Me.RichText_syshide)
        Me.help_panel_text.Location = New System.Drawing.Point(118, 3)
        Me.help_panel_text.Name = "help_panel_text"
        Me.help_panel_text.Size = New System.Drawing.Size(410, 431)
        Me.help_panel_text.TabIndex = 7
        '
        'RichText_ADS
        '
        Me.RichText_ADS.BackColor = System.Drawing.Color.White
        Me.RichText_ADS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichText_ADS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichText_ADS.Location = New System.Drawing.Point(0, 0)
        Me.RichText_ADS.Name = "RichText_ADS"
        Me.RichText_ADS.ReadOnly = True
        Me.RichText_ADS.Size = New System.Drawing.Size(410, 431)
        Me.RichText_ADS.TabIndex = 3
        Me.RichText_ADS.Text = resources.GetString("RichText_ADS.Text")
        '
        'RichText_stegno
        '
        Me.RichText_stegno.BackColor = System.Drawing.Color.White
        Me.RichText_stegno.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichText_stegno.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichText_stegno.Location = New System.Drawing.Point(0, 0)
        Me.RichText_stegno.Name = "RichText_stegno"
        Me.RichText_stegno.ReadOnly = True
        Me.RichText_stegno.Size = New System.Drawing.Size(410, 431)
        Me.RichText_stegno.TabIndex = 2
        Me.RichText_stegno.Text = resources.GetString("RichText_stegno.Text")
        '
        'RichText_fileprmissions
        '
        Me.RichText_fileprmissions.BackColor = System.Drawing.Color.White
        Me.RichText_fileprmissions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichText_fileprmissions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichText_fileprmissions.Location = New System.Drawing.Point(0, 0)
        Me.RichText_fileprmissions.Name = "RichText_fileprmissions"
        Me.RichText_fileprmissions.ReadOnly = True
        Me.RichText_fileprmissions.Size = New System.Drawing.Size(410, 431)
        Me.RichText_fileprmissions.TabIndex = 1
        Me.RichText_fileprmissions.Text = resources.GetString("RichText_fileprmissions.Text")
        '
        'RichText_syshide
        '
        Me.RichText_syshide.BackColor = System.Drawing.Color.White
        Me.RichText_syshide.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichText_syshide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichText_syshide.Location = New System.Drawing.Point(0, 0)
        Me.RichText_syshide.Name = "RichText_syshide"
        Me.RichText_syshide.ReadOnly = True
        Me.RichText_syshide.Size = New System.Drawing.Size(410, 431)
        Me.RichText_syshide.TabIndex = 0
        Me.RichText_syshide.Text = resources.GetString("RichText_syshide.Text")
        '
        'Help
        '
        Me.Help.Image = CType(resources.GetObject("Help.Image"), System.Drawing.Image)
        Me.Help.InitialImage = Nothing
        Me.Help.Location = New System.Drawing.Point(0, 1)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(112, 70)
        Me.Help.TabIndex = 0
        Me.Help.TabStop = False
        '
        'help_Smile
        '
        Me.help_Smile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.help_Smile.BackgroundImage = CType(resources.GetObject("help_Smile.BackgroundImage"), System.Drawing.Image)
        Me.help_Smile.Location = New System.Drawing.Point(534, -8)
        Me.help_Smile.Name = "help_Smile"
        Me.help_Smile.Size = New System.Drawing.Size(72, 79)
        Me.help_Smile.TabIndex = 6
        Me.help_Smile.TabStop = False
        Me.help_Smile.Visible = False
        '
        'arrowdown
        '
        Me.arrowdown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.arrowdown.BackgroundImage = CType(resources.GetObject("arrowdown.BackgroundImage"), System.Drawing.Image)
        Me.arrowdown.Location = New System.Drawing.Point(574, 0)
        Me.arrowdown.Name = "arrowdown"
        Me.arrowdown.Size = New System.Drawing.Size(33, 37)
        Me.arrowdown.TabIndex = 5
        Me.arrowdown.TabStop = False
        Me.arrowdown.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage_datasecurity)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(792, 514)
        Me.TabControl2.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 514)
        Me.Controls.Add(Me.TabControl2)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(350, 200)
        Me.Name = "Form1"
        Me.Text = "Data Hiding"
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_datasecurity.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.datasecurity_sidemenu.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.datasecurity_menu_advance_explorer.ResumeLayout(False)
        Me.datasecurity_menu_advance_explorer.PerformLayout()
        Me.datasecurity_menu_prmsn.ResumeLayout(False)
        Me.datasecurity_menu_prmsn.PerformLayout()
        Me.datasecurity_menu_syshide.ResumeLayout(False)
        Me.datasecurity_menu_syshide.PerformLayout()
        Me.datasecurity_menu_ADS.ResumeLayout(False)
        Me.datasecurity_menu_ADS.PerformLayout()
        CType(Me.arrowleft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.datasecurity_menu_stegnographi.ResumeLayout(False)
        Me.datasecurity_menu_stegnographi.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.datasecuriy_main_panel_syshide.ResumeLayout(False)
        Me.datasecuriy_main_panel_syshide.PerformLayout()
        Me.datasecurity_main_panel_filepermission.ResumeLayout(False)
        Me.datasecurity_main_panel_filepermission.PerformLayout()
        Me.datasecurity_main_panel_steagnography.ResumeLayout(False)
        Me.datasecurity_main_panel_steagnography.PerformLayout()
        Me.datasecurity_main_panel_ADS.ResumeLayout(False)
        Me.datasecurity_main_panel_ADS.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.arrowright, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.arrowup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.datasecurity_help_Panel.ResumeLayout(False)
        Me.help_panel_text.ResumeLayout(False)
        CType(Me.Help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.help_Smile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.arrowdown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
