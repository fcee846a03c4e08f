Partial Class frm_MCQDashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_MCQDashboard))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btn_ExamDemo = New System.Windows.Forms.Button()
        Me.btn_UpgradeAppln = New System.Windows.Forms.Button()
        Me.btn_UpdateProfile = New System.Windows.Forms.Button()
        Me.btn_Help = New System.Windows.Forms.Button()
        Me.btn_UpgradeDatabase = New System.Windows.Forms.Button()
        Me.btn_ContactUs = New System.Windows.Forms.Button()
        Me.btn_PracticeDemo = New System.Windows.Forms.Button()
        Me.txt_UserName = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_Address = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_eMail = New System.Windows.Forms.Label()
        Me.lbl_Mob = New System.Windows.Forms.Label()
        Me.lbl_LoginName = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Img_ProfilePicture = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DataGrid_PayReport = New System.Windows.Forms.DataGridView()
        Me.GroupBox_delete_top_to = New System.Windows.Forms.GroupBox()
        Me.txt_delete_upto = New System.Windows.Forms.TextBox()
        Me.btn_delete_top_to = New System.Windows.Forms.Button()
        Me.btn_ImportQues = New System.Windows.Forms.Button()
        Me.txt_StudentName = New System.Windows.Forms.TextBox()
        Me.lbl_TotCount = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btn_Export_Excel = New System.Windows.Forms.Button()
        Me.btn_Display = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txt_RegStatus = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.cust_Picture = New System.Windows.Forms.PictureBox()
        Me.lbl_sms_update = New System.Windows.Forms.LinkLabel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btn_MailAdv = New System.Windows.Forms.Button()
        Me.txt_smstotalCount = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txt_smsBalCount = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_Client_Website = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_SMSAdv = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lbl_Client_Mob = New System.Windows.Forms.Label()
        Me.lbl_Client_eMail = New System.Windows.Forms.Label()
        Me.lbl_Client_add = New System.Windows.Forms.Label()
        Me.lbl_Client_Name = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox_MarOpt = New System.Windows.Forms.GroupBox()
        Me.txt_OptDMar = New System.Windows.Forms.TextBox()
        Me.txt_OptCMar = New System.Windows.Forms.TextBox()
        Me.txt_OptBMar = New System.Windows.Forms.TextBox()
        Me.txt_OptAMar = New System.Windows.Forms.TextBox()
        Me.GroupBox_QuesMar = New System.Windows.Forms.GroupBox()
        Me.txt_QuesNameMar = New System.Windows.Forms.TextBox()
        Me.btn_Hin_Lang = New System.Windows.Forms.Button()
        Me.btn_Eng_Lang = New System.Windows.Forms.Button()
        Me.btn_UpdateQues = New System.Windows.Forms.Button()
        Me.txt_QuesAns = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txt_OptDEng = New System.Windows.Forms.TextBox()
        Me.txt_OptCEng = New System.Windows.Forms.TextBox()
        Me.txt_OptBEng = New System.Windows.Forms.TextBox()
        Me.txt_OptAEng = New System.Windows.Forms.TextBox()
        Me.btn_OptD = New System.Windows.Forms.RadioButton()
        Me.btn_OptC = New System.Windows.Forms.RadioButton()
        Me.btn_OptB = New System.Windows.Forms.RadioButton()
        Me.btn_OptA = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txt_QuesNameEng = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ProgressBar_Searching = New System.Windows.Forms.ProgressBar()
        Me.btn_SearchQues = New System.Windows.Forms.Button()
        Me.txt_QuesNo = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.UsernameLabel = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.btn_LoginOnline = New System.Windows.Forms.Button()
        Me.btn_Reset = New System.Windows.Forms.Button()
        Me.txt_conn_file = New System.Windows.Forms.TextBox()
        Me.UsernameTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.txt_UserType = New System.Windows.Forms.ComboBox()
        Me.lbl_ForgotPassword = New System.Windows.Forms.LinkLabel()
        Me.btn_ConnectDBonline = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txt_online_userid = New System.Windows.Forms.TextBox()
        Me.txt_online_port = New System.Windows.Forms.TextBox()
        Me.txt_online_password = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_online_database = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ListBox_online = New System.Windows.Forms.ListBox()
        Me.txt_online_server = New System.Windows.Forms.TextBox()
        Me.txt_online_ConnInfo = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lbl_Lisc_type = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.btn_Submit = New System.Windows.Forms.Button()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lbl_custTP = New System.Windows.Forms.Label()
        Me.txt_Mob_New = New System.Windows.Forms.TextBox()
        Me.txt_email_new = New System.Windows.Forms.TextBox()
        Me.txt_ins_name_new = New System.Windows.Forms.TextBox()
        Me.txt_city_new = New System.Windows.Forms.TextBox()
        Me.txt_status_new = New System.Windows.Forms.TextBox()
        Me.txt_msg1 = New System.Windows.Forms.TextBox()
        Me.txt_msg2 = New System.Windows.Forms.TextBox()
        Me.txt_pincode_new = New System.Windows.Forms.TextBox()
        Me.txt_regdate_new = New System.Windows.Forms.TextBox()
        Me.txt_pass_new = New System.Windows.Forms.TextBox()
        Me.txt_pass_new1 = New System.Windows.Forms.TextBox()
        Me.txt_cust_type_new = New System.Windows.Forms.ComboBox()
        Me.txt_lisc_type = New System.Windows.Forms.ComboBox()
        Me.txt_cust_type_PT = New System.Windows.Forms.ComboBox()
        Me.txt_renew_date = New System.Windows.Forms.DateTimePicker()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Img_ProfilePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGrid_PayReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_delete_top_to.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.cust_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_MarOpt.SuspendLayout()
        Me.GroupBox_QuesMar.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(18, 46)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(49, 16)
        Me.lblStatus.TabIndex = 77
        Me.lblStatus.Text = "Ready"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoScroll = True
        Me.TableLayoutPanel2.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.6911!))
        Me.TableLayoutPanel2.Controls.Add(Me.Button2, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.btn_ExamDemo, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.btn_UpgradeAppln, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.btn_UpdateProfile, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.btn_Help, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btn_UpgradeDatabase, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.btn_ContactUs, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.btn_PracticeDemo, 0, 2)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(16, 90)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 10
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.38461!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 84.61539!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(198, 411)
        Me.TableLayoutPanel2.TabIndex = 72
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Enabled = False
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(5, 354)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(188, 40)
        Me.Button2.TabIndex = 71
        Me.Button2.Text = "&ICT for 9 && 10"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'btn_ExamDemo
        '
        Me.btn_ExamDemo.BackColor = System.Drawing.Color.White
        Me.btn_ExamDemo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_ExamDemo.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ExamDemo.Location = New System.Drawing.Point(5, 113)
        Me.btn_ExamDemo.Name = "btn_ExamDemo"
        Me.btn_ExamDemo.Size = New System.Drawing.Size(188, 40)
        Me.btn_ExamDemo.TabIndex = 10
        Me.btn_ExamDemo.Text = "&Examination Mode"
        Me.btn_ExamDemo.UseVisualStyleBackColor = False
        '
        'btn_UpgradeAppln
        '
        Me.btn_UpgradeAppln.BackColor = System.Drawing.Color.White
        Me.btn_UpgradeAppln.Enabled = False
        Me.btn_UpgradeAppln.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_UpgradeAppln.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_UpgradeAppln.Location = New System.Drawing.Point(5, 209)
        Me.btn_UpgradeAppln.Name = "btn_UpgradeAppln"
        Me.btn_UpgradeAppln.Size = New System.Drawing.Size(188, 41)
        Me.btn_UpgradeAppln.TabIndex = 12
        Me.btn_UpgradeAppln.Text = "Student Profile In&fo."
        Me.btn_UpgradeAppln.UseVisualStyleBackColor = False
        '
        'btn_UpdateProfile
        '
        Me.btn_UpdateProfile.BackColor = System.Drawing.Color.White
        Me.btn_UpdateProfile.Enabled = False
        Me.btn_UpdateProfile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_UpdateProfile.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_UpdateProfile.Location = New System.Drawing.Point(5, 161)
        Me.btn_UpdateProfile.Name = "btn_UpdateProfile"
        Me.btn_UpdateProfile.Size = New System.Drawing.Size(188, 40)
        Me.btn_UpdateProfile.TabIndex = 11
        Me.btn_UpdateProfile.Text = "Update Pr&ofile"
        Me.btn_UpdateProfile.UseVisualStyleBackColor = False
        '
        'btn_Help
        '
        Me.btn_Help.BackColor = System.Drawing.Color.White
        Me.btn_Help.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_Help.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Help.Location = New System.Drawing.Point(5, 15)
        Me.btn_Help.Name = "btn_Help"
        Me.btn_Help.Size = New System.Drawing.Size(188, 40)
        Me.btn_Help.TabIndex = 8
        Me.btn_Help.Text = "&Help"
        Me.btn_Help.UseVisualStyleBackColor = False
        '
        'btn_UpgradeDatabase
        '
        Me.btn_UpgradeDatabase.BackColor = System.Drawing.Color.White
        Me.btn_UpgradeDatabase.Enabled = False
        Me.btn_UpgradeDatabase.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_UpgradeDatabase.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_UpgradeDatabase.Location = New System.Drawing.Point(5, 258)
        Me.btn_UpgradeDatabase.Name = "btn_UpgradeDatabase"
        Me.btn_UpgradeDatabase.Size = New System.Drawing.Size(188, 40)
        Me.btn_UpgradeDatabase.TabIndex = 13
        Me.btn_UpgradeDatabase.Text = "Upgrade &Database"
        Me.btn_UpgradeDatabase.UseVisualStyleBackColor = False
        '
        'btn_ContactUs
        '
        Me.btn_ContactUs.BackColor = System.Drawing.Color.White
        Me.btn_ContactUs.Enabled = False
        Me.btn_ContactUs.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_ContactUs.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ContactUs.Location = New System.Drawing.Point(5, 306)
        Me.btn_ContactUs.Name = "btn_ContactUs"
        Me.btn_ContactUs.Size = New System.Drawing.Size(188, 40)
        Me.btn_ContactUs.TabIndex = 15
        Me.btn_ContactUs.Text = "&Suggestion / Query"
        Me.btn_ContactUs.UseVisualStyleBackColor = False
        '
        'btn_PracticeDemo
        '
        Me.btn_PracticeDemo.BackColor = System.Drawing.Color.White
        Me.btn_PracticeDemo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_PracticeDemo.Font = New System.Drawing.Font("Times New Roman", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_PracticeDemo.Location = New System.Drawing.Point(5, 65)
        Me.btn_PracticeDemo.Name = "btn_PracticeDemo"
        Me.btn_PracticeDemo.Size = New System.Drawing.Size(188, 40)
        Me.btn_PracticeDemo.TabIndex = 9
        Me.btn_PracticeDemo.Text = "&Practice Mode"
        Me.btn_PracticeDemo.UseVisualStyleBackColor = False
        '
        'txt_UserName
        '
        Me.txt_UserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_UserName.Location = New System.Drawing.Point(476, 59)
        Me.txt_UserName.Name = "txt_UserName"
        Me.txt_UserName.Size = New System.Drawing.Size(251, 20)
        Me.txt_UserName.TabIndex = 74
        Me.txt_UserName.Text = "Test"
        Me.txt_UserName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(244, 90)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(483, 415)
        Me.TabControl1.TabIndex = 76
        '
        'TabPage1
        '
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.lbl_Address)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.lbl_eMail)
        Me.TabPage1.Controls.Add(Me.lbl_Mob)
        Me.TabPage1.Controls.Add(Me.lbl_LoginName)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Img_ProfilePicture)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(475, 389)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "My Profile"
        Me.TabPage1.ToolTipText = "My Profile"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.logo_acti_1
        Me.PictureBox3.Location = New System.Drawing.Point(111, 205)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(356, 180)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 83
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.TextBox3.Location = New System.Drawing.Point(5, 144)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(469, 55)
        Me.TextBox3.TabIndex = 8
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(152, 123)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 16)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Address :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(156, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 16)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "e-Mail ID :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Address
        '
        Me.lbl_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Address.Location = New System.Drawing.Point(218, 121)
        Me.lbl_Address.Name = "lbl_Address"
        Me.lbl_Address.Size = New System.Drawing.Size(243, 18)
        Me.lbl_Address.TabIndex = 7
        Me.lbl_Address.Text = "https://portal.example"
        Me.lbl_Address.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(147, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Mobile No.:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_eMail
        '
        Me.lbl_eMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_eMail.Location = New System.Drawing.Point(224, 92)
        Me.lbl_eMail.Name = "lbl_eMail"
        Me.lbl_eMail.Size = New System.Drawing.Size(237, 31)
        Me.lbl_eMail.TabIndex = 6
        Me.lbl_eMail.Text = "contact@portal.example"
        '
        'lbl_Mob
        '
        Me.lbl_Mob.AutoSize = True
        Me.lbl_Mob.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Mob.Location = New System.Drawing.Point(224, 60)
        Me.lbl_Mob.Name = "lbl_Mob"
        Me.lbl_Mob.Size = New System.Drawing.Size(154, 16)
        Me.lbl_Mob.TabIndex = 6
        Me.lbl_Mob.Text = "9000000001, 9000000002"
        Me.lbl_Mob.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_LoginName
        '
        Me.lbl_LoginName.AutoSize = True
        Me.lbl_LoginName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LoginName.Location = New System.Drawing.Point(223, 30)
        Me.lbl_LoginName.Name = "lbl_LoginName"
        Me.lbl_LoginName.Size = New System.Drawing.Size(103, 20)
        Me.lbl_LoginName.TabIndex = 7
        Me.lbl_LoginName.Text = "PORTAL.EXAMPLE"
        Me.lbl_LoginName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(192, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 20)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "Mr."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(138, 7)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(72, 18)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "Welcome"
        '
        'Img_ProfilePicture
        '
        Me.Img_ProfilePicture.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Img_ProfilePicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Img_ProfilePicture.Image = My.Resources.Resources.noPhoto
        Me.Img_ProfilePicture.Location = New System.Drawing.Point(10, 7)
        Me.Img_ProfilePicture.Name = "Img_ProfilePicture"
        Me.Img_ProfilePicture.Size = New System.Drawing.Size(118, 128)
        Me.Img_ProfilePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Img_ProfilePicture.TabIndex = 1
        Me.Img_ProfilePicture.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.ComboBox1)
        Me.TabPage2.Controls.Add(Me.DataGrid_PayReport)
        Me.TabPage2.Controls.Add(Me.GroupBox_delete_top_to)
        Me.TabPage2.Controls.Add(Me.btn_ImportQues)
        Me.TabPage2.Controls.Add(Me.txt_StudentName)
        Me.TabPage2.Controls.Add(Me.lbl_TotCount)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.btn_Export_Excel)
        Me.TabPage2.Controls.Add(Me.btn_Display)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(475, 389)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Exam Report"
        Me.TabPage2.ToolTipText = "Import Questions"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(163, 362)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox1.TabIndex = 55
        Me.ComboBox1.Visible = False
        '
        'DataGrid_PayReport
        '
        Me.DataGrid_PayReport.AllowUserToAddRows = False
        Me.DataGrid_PayReport.AllowUserToDeleteRows = False
        Me.DataGrid_PayReport.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.DataGrid_PayReport.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.DataGrid_PayReport.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGrid_PayReport.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGrid_PayReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGrid_PayReport.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGrid_PayReport.GridColor = System.Drawing.SystemColors.ActiveBorder
        Me.DataGrid_PayReport.Location = New System.Drawing.Point(9, 64)
        Me.DataGrid_PayReport.Name = "DataGrid_PayReport"
        Me.DataGrid_PayReport.ReadOnly = True
        Me.DataGrid_PayReport.RowHeadersVisible = False
        Me.DataGrid_PayReport.Size = New System.Drawing.Size(458, 264)
        Me.DataGrid_PayReport.TabIndex = 52
        '
        'GroupBox_delete_top_to
        '
        Me.GroupBox_delete_top_to.Controls.Add(Me.txt_delete_upto)
        Me.GroupBox_delete_top_to.Controls.Add(Me.btn_delete_top_to)
        Me.GroupBox_delete_top_to.Location = New System.Drawing.Point(227, 327)
        Me.GroupBox_delete_top_to.Name = "GroupBox_delete_top_to"
        Me.GroupBox_delete_top_to.Size = New System.Drawing.Size(138, 45)
        Me.GroupBox_delete_top_to.TabIndex = 54
        Me.GroupBox_delete_top_to.TabStop = False
        Me.GroupBox_delete_top_to.Visible = False
        '
        'txt_delete_upto
        '
        Me.txt_delete_upto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_delete_upto.Location = New System.Drawing.Point(3, 12)
        Me.txt_delete_upto.Name = "txt_delete_upto"
        Me.txt_delete_upto.Size = New System.Drawing.Size(45, 26)
        Me.txt_delete_upto.TabIndex = 53
        '
        'btn_delete_top_to
        '
        Me.btn_delete_top_to.Enabled = False
        Me.btn_delete_top_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_delete_top_to.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_delete_top_to.Location = New System.Drawing.Point(51, 9)
        Me.btn_delete_top_to.Name = "btn_delete_top_to"
        Me.btn_delete_top_to.Size = New System.Drawing.Size(81, 33)
        Me.btn_delete_top_to.TabIndex = 54
        Me.btn_delete_top_to.Text = "from top"
        Me.btn_delete_top_to.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_delete_top_to.UseVisualStyleBackColor = True
        '
        'btn_ImportQues
        '
        Me.btn_ImportQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ImportQues.Location = New System.Drawing.Point(398, 273)
        Me.btn_ImportQues.Name = "btn_ImportQues"
        Me.btn_ImportQues.Size = New System.Drawing.Size(60, 55)
        Me.btn_ImportQues.TabIndex = 23
        Me.btn_ImportQues.Text = "I&mport Questions"
        Me.btn_ImportQues.UseVisualStyleBackColor = True
        Me.btn_ImportQues.Visible = False
        '
        'txt_StudentName
        '
        Me.txt_StudentName.Location = New System.Drawing.Point(175, 25)
        Me.txt_StudentName.Name = "txt_StudentName"
        Me.txt_StudentName.Size = New System.Drawing.Size(192, 20)
        Me.txt_StudentName.TabIndex = 50
        '
        'lbl_TotCount
        '
        Me.lbl_TotCount.AutoSize = True
        Me.lbl_TotCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_TotCount.Location = New System.Drawing.Point(140, 343)
        Me.lbl_TotCount.Name = "lbl_TotCount"
        Me.lbl_TotCount.Size = New System.Drawing.Size(15, 16)
        Me.lbl_TotCount.TabIndex = 47
        Me.lbl_TotCount.Text = "0"
        Me.lbl_TotCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 343)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(136, 16)
        Me.Label18.TabIndex = 48
        Me.Label18.Text = "Record(s) Searched :"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(163, 16)
        Me.Label19.TabIndex = 49
        Me.Label19.Text = "Exempted Student Name :"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Export_Excel
        '
        Me.btn_Export_Excel.Enabled = False
        Me.btn_Export_Excel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Export_Excel.Image = My.Resources.Resources.excel
        Me.btn_Export_Excel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Export_Excel.Location = New System.Drawing.Point(368, 336)
        Me.btn_Export_Excel.Name = "btn_Export_Excel"
        Me.btn_Export_Excel.Size = New System.Drawing.Size(99, 33)
        Me.btn_Export_Excel.TabIndex = 53
        Me.btn_Export_Excel.Text = "&Export to"
        Me.btn_Export_Excel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Export_Excel.UseVisualStyleBackColor = True
        '
        'btn_Display
        '
        Me.btn_Display.Enabled = False
        Me.btn_Display.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Display.Image = My.Resources.Resources.FIND
        Me.btn_Display.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Display.Location = New System.Drawing.Point(373, 21)
        Me.btn_Display.Name = "btn_Display"
        Me.btn_Display.Size = New System.Drawing.Size(94, 27)
        Me.btn_Display.TabIndex = 51
        Me.btn_Display.Text = "     &Display"
        Me.btn_Display.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.LinkLabel3)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.LinkLabel2)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.txt_RegStatus)
        Me.TabPage4.Controls.Add(Me.Label47)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(475, 389)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Registration"
        Me.TabPage4.ToolTipText = "Registration"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(257, 235)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(167, 16)
        Me.LinkLabel3.TabIndex = 12
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "http://nielit.gov.in/certificate"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(139, 235)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(113, 16)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "CCC - Certificate : "
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(253, 193)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(126, 16)
        Me.LinkLabel2.TabIndex = 12
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "http://student.nielit.in"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(19, 193)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(233, 16)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "CCC - Admit Card,Filling Form, Result :"
        '
        'txt_RegStatus
        '
        Me.txt_RegStatus.BackColor = System.Drawing.Color.White
        Me.txt_RegStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_RegStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_RegStatus.ForeColor = System.Drawing.Color.Green
        Me.txt_RegStatus.Location = New System.Drawing.Point(23, 50)
        Me.txt_RegStatus.Multiline = True
        Me.txt_RegStatus.Name = "txt_RegStatus"
        Me.txt_RegStatus.ReadOnly = True
        Me.txt_RegStatus.Size = New System.Drawing.Size(438, 48)
        Me.txt_RegStatus.TabIndex = 5
        Me.txt_RegStatus.Text = "If you want to register & eligible to hold full Liscenced version of software. Pl" & _
    "ease mail to us : contact@portal.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txt_RegStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(18, 16)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(182, 20)
        Me.Label47.TabIndex = 3
        Me.Label47.Text = "Wel-Come to CCC && ICT"
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.cust_Picture)
        Me.TabPage3.Controls.Add(Me.lbl_sms_update)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.btn_MailAdv)
        Me.TabPage3.Controls.Add(Me.txt_smstotalCount)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.txt_smsBalCount)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.lbl_Client_Website)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.btn_SMSAdv)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.lbl_Client_Mob)
        Me.TabPage3.Controls.Add(Me.lbl_Client_eMail)
        Me.TabPage3.Controls.Add(Me.lbl_Client_add)
        Me.TabPage3.Controls.Add(Me.lbl_Client_Name)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.GroupBox_MarOpt)
        Me.TabPage3.Controls.Add(Me.GroupBox_QuesMar)
        Me.TabPage3.Controls.Add(Me.btn_Hin_Lang)
        Me.TabPage3.Controls.Add(Me.btn_Eng_Lang)
        Me.TabPage3.Controls.Add(Me.btn_UpdateQues)
        Me.TabPage3.Controls.Add(Me.txt_QuesAns)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.txt_OptDEng)
        Me.TabPage3.Controls.Add(Me.txt_OptCEng)
        Me.TabPage3.Controls.Add(Me.txt_OptBEng)
        Me.TabPage3.Controls.Add(Me.txt_OptAEng)
        Me.TabPage3.Controls.Add(Me.btn_OptD)
        Me.TabPage3.Controls.Add(Me.btn_OptC)
        Me.TabPage3.Controls.Add(Me.btn_OptB)
        Me.TabPage3.Controls.Add(Me.btn_OptA)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.txt_QuesNameEng)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.ProgressBar_Searching)
        Me.TabPage3.Controls.Add(Me.btn_SearchQues)
        Me.TabPage3.Controls.Add(Me.txt_QuesNo)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(475, 389)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "User Info"
        Me.TabPage3.ToolTipText = "Edit Question"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cust_Picture
        '
        Me.cust_Picture.Location = New System.Drawing.Point(38, 231)
        Me.cust_Picture.Name = "cust_Picture"
        Me.cust_Picture.Size = New System.Drawing.Size(104, 98)
        Me.cust_Picture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cust_Picture.TabIndex = 72
        Me.cust_Picture.TabStop = False
        Me.cust_Picture.Visible = False
        '
        'lbl_sms_update
        '
        Me.lbl_sms_update.AutoSize = True
        Me.lbl_sms_update.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lbl_sms_update.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_sms_update.Location = New System.Drawing.Point(301, 304)
        Me.lbl_sms_update.Name = "lbl_sms_update"
        Me.lbl_sms_update.Size = New System.Drawing.Size(44, 13)
        Me.lbl_sms_update.TabIndex = 74
        Me.lbl_sms_update.TabStop = True
        Me.lbl_sms_update.Text = "Re&fresh"
        Me.lbl_sms_update.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(358, 283)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(93, 15)
        Me.Label23.TabIndex = 73
        Me.Label23.Text = "Count    /    Total"
        Me.Label23.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label42.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(359, 342)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(25, 20)
        Me.Label42.TabIndex = 71
        Me.Label42.Text = "or"
        Me.Label42.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label39.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(29, 141)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(68, 20)
        Me.Label39.TabIndex = 70
        Me.Label39.Text = "e-Mail :"
        '
        'btn_MailAdv
        '
        Me.btn_MailAdv.Enabled = False
        Me.btn_MailAdv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_MailAdv.Location = New System.Drawing.Point(384, 336)
        Me.btn_MailAdv.Name = "btn_MailAdv"
        Me.btn_MailAdv.Size = New System.Drawing.Size(77, 34)
        Me.btn_MailAdv.TabIndex = 65
        Me.btn_MailAdv.Text = "e-Mail"
        Me.btn_MailAdv.UseVisualStyleBackColor = True
        Me.btn_MailAdv.Visible = False
        '
        'txt_smstotalCount
        '
        Me.txt_smstotalCount.AutoSize = True
        Me.txt_smstotalCount.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txt_smstotalCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_smstotalCount.Location = New System.Drawing.Point(411, 302)
        Me.txt_smstotalCount.Name = "txt_smstotalCount"
        Me.txt_smstotalCount.Size = New System.Drawing.Size(47, 15)
        Me.txt_smstotalCount.TabIndex = 69
        Me.txt_smstotalCount.Text = "00000"
        Me.txt_smstotalCount.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(399, 302)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(11, 15)
        Me.Label28.TabIndex = 68
        Me.Label28.Text = "/"
        Me.Label28.Visible = False
        '
        'txt_smsBalCount
        '
        Me.txt_smsBalCount.AutoSize = True
        Me.txt_smsBalCount.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.txt_smsBalCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_smsBalCount.Location = New System.Drawing.Point(351, 302)
        Me.txt_smsBalCount.Name = "txt_smsBalCount"
        Me.txt_smsBalCount.Size = New System.Drawing.Size(47, 15)
        Me.txt_smsBalCount.TabIndex = 67
        Me.txt_smsBalCount.Text = "00000"
        Me.txt_smsBalCount.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(240, 282)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 20)
        Me.Label13.TabIndex = 66
        Me.Label13.Text = "SMS Details:"
        Me.Label13.Visible = False
        '
        'lbl_Client_Website
        '
        Me.lbl_Client_Website.AutoSize = True
        Me.lbl_Client_Website.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lbl_Client_Website.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Client_Website.Location = New System.Drawing.Point(132, 193)
        Me.lbl_Client_Website.Name = "lbl_Client_Website"
        Me.lbl_Client_Website.Size = New System.Drawing.Size(246, 24)
        Me.lbl_Client_Website.TabIndex = 61
        Me.lbl_Client_Website.TabStop = True
        Me.lbl_Client_Website.Text = "https://portal.example/"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(31, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "Website :"
        '
        'btn_SMSAdv
        '
        Me.btn_SMSAdv.Enabled = False
        Me.btn_SMSAdv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SMSAdv.Location = New System.Drawing.Point(286, 336)
        Me.btn_SMSAdv.Name = "btn_SMSAdv"
        Me.btn_SMSAdv.Size = New System.Drawing.Size(72, 34)
        Me.btn_SMSAdv.TabIndex = 64
        Me.btn_SMSAdv.Text = "SMS"
        Me.btn_SMSAdv.UseVisualStyleBackColor = True
        Me.btn_SMSAdv.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(26, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(162, 24)
        Me.Label33.TabIndex = 55
        Me.Label33.Text = "User Information"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label10.Location = New System.Drawing.Point(6, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(457, 13)
        Me.Label10.TabIndex = 62
        Me.Label10.Text = "___________________________________________________________________________"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label27.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(61, 342)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(222, 19)
        Me.Label27.TabIndex = 59
        Me.Label27.Text = "Digital Advertise through "
        Me.Label27.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label26.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(29, 168)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(149, 20)
        Me.Label26.TabIndex = 58
        Me.Label26.Text = "Mobile No. : +91 -"
        '
        'lbl_Client_Mob
        '
        Me.lbl_Client_Mob.AutoSize = True
        Me.lbl_Client_Mob.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lbl_Client_Mob.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Client_Mob.Location = New System.Drawing.Point(174, 168)
        Me.lbl_Client_Mob.Name = "lbl_Client_Mob"
        Me.lbl_Client_Mob.Size = New System.Drawing.Size(109, 20)
        Me.lbl_Client_Mob.TabIndex = 57
        Me.lbl_Client_Mob.Text = "0000000000"
        '
        'lbl_Client_eMail
        '
        Me.lbl_Client_eMail.AutoSize = True
        Me.lbl_Client_eMail.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lbl_Client_eMail.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Client_eMail.Location = New System.Drawing.Point(132, 140)
        Me.lbl_Client_eMail.Name = "lbl_Client_eMail"
        Me.lbl_Client_eMail.Size = New System.Drawing.Size(229, 20)
        Me.lbl_Client_eMail.TabIndex = 53
        Me.lbl_Client_eMail.Text = "contact@portal.example"
        '
        'lbl_Client_add
        '
        Me.lbl_Client_add.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lbl_Client_add.Font = New System.Drawing.Font("Bookman Old Style", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Client_add.Location = New System.Drawing.Point(27, 94)
        Me.lbl_Client_add.Name = "lbl_Client_add"
        Me.lbl_Client_add.Size = New System.Drawing.Size(427, 44)
        Me.lbl_Client_add.TabIndex = 54
        Me.lbl_Client_add.Text = "Address of test user"
        '
        'lbl_Client_Name
        '
        Me.lbl_Client_Name.AutoSize = True
        Me.lbl_Client_Name.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.lbl_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Client_Name.Location = New System.Drawing.Point(26, 63)
        Me.lbl_Client_Name.Name = "lbl_Client_Name"
        Me.lbl_Client_Name.Size = New System.Drawing.Size(190, 24)
        Me.lbl_Client_Name.TabIndex = 56
        Me.lbl_Client_Name.Text = "TEST USER NAME"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label25.Location = New System.Drawing.Point(5, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(462, 368)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "___________________________________________________________________________"
        '
        'GroupBox_MarOpt
        '
        Me.GroupBox_MarOpt.Controls.Add(Me.txt_OptDMar)
        Me.GroupBox_MarOpt.Controls.Add(Me.txt_OptCMar)
        Me.GroupBox_MarOpt.Controls.Add(Me.txt_OptBMar)
        Me.GroupBox_MarOpt.Controls.Add(Me.txt_OptAMar)
        Me.GroupBox_MarOpt.Location = New System.Drawing.Point(45, 158)
        Me.GroupBox_MarOpt.Name = "GroupBox_MarOpt"
        Me.GroupBox_MarOpt.Size = New System.Drawing.Size(417, 186)
        Me.GroupBox_MarOpt.TabIndex = 51
        Me.GroupBox_MarOpt.TabStop = False
        Me.GroupBox_MarOpt.Visible = False
        '
        'txt_OptDMar
        '
        Me.txt_OptDMar.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptDMar.Location = New System.Drawing.Point(2, 145)
        Me.txt_OptDMar.Multiline = True
        Me.txt_OptDMar.Name = "txt_OptDMar"
        Me.txt_OptDMar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_OptDMar.Size = New System.Drawing.Size(413, 39)
        Me.txt_OptDMar.TabIndex = 53
        Me.txt_OptDMar.Text = "पर्याय ड"
        '
        'txt_OptCMar
        '
        Me.txt_OptCMar.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptCMar.Location = New System.Drawing.Point(2, 98)
        Me.txt_OptCMar.Multiline = True
        Me.txt_OptCMar.Name = "txt_OptCMar"
        Me.txt_OptCMar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_OptCMar.Size = New System.Drawing.Size(413, 39)
        Me.txt_OptCMar.TabIndex = 52
        Me.txt_OptCMar.Text = "पर्याय क"
        '
        'txt_OptBMar
        '
        Me.txt_OptBMar.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptBMar.Location = New System.Drawing.Point(2, 51)
        Me.txt_OptBMar.Multiline = True
        Me.txt_OptBMar.Name = "txt_OptBMar"
        Me.txt_OptBMar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_OptBMar.Size = New System.Drawing.Size(413, 39)
        Me.txt_OptBMar.TabIndex = 51
        Me.txt_OptBMar.Text = "पर्याय ब"
        '
        'txt_OptAMar
        '
        Me.txt_OptAMar.Font = New System.Drawing.Font("Mangal", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptAMar.Location = New System.Drawing.Point(1, 5)
        Me.txt_OptAMar.Multiline = True
        Me.txt_OptAMar.Name = "txt_OptAMar"
        Me.txt_OptAMar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_OptAMar.Size = New System.Drawing.Size(414, 38)
        Me.txt_OptAMar.TabIndex = 50
        Me.txt_OptAMar.Text = "पर्याय अ"
        '
        'GroupBox_QuesMar
        '
        Me.GroupBox_QuesMar.Controls.Add(Me.txt_QuesNameMar)
        Me.GroupBox_QuesMar.Location = New System.Drawing.Point(11, 76)
        Me.GroupBox_QuesMar.Name = "GroupBox_QuesMar"
        Me.GroupBox_QuesMar.Size = New System.Drawing.Size(449, 60)
        Me.GroupBox_QuesMar.TabIndex = 50
        Me.GroupBox_QuesMar.TabStop = False
        Me.GroupBox_QuesMar.Visible = False
        '
        'txt_QuesNameMar
        '
        Me.txt_QuesNameMar.Font = New System.Drawing.Font("Mangal", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesNameMar.Location = New System.Drawing.Point(-1, 0)
        Me.txt_QuesNameMar.Multiline = True
        Me.txt_QuesNameMar.Name = "txt_QuesNameMar"
        Me.txt_QuesNameMar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_QuesNameMar.Size = New System.Drawing.Size(451, 60)
        Me.txt_QuesNameMar.TabIndex = 46
        Me.txt_QuesNameMar.Text = "मराठीत / हिंदीत प्रश्न"
        '
        'btn_Hin_Lang
        '
        Me.btn_Hin_Lang.BackColor = System.Drawing.Color.Transparent
        Me.btn_Hin_Lang.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Hin_Lang.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Hin_Lang.Font = New System.Drawing.Font("Mangal", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Hin_Lang.Location = New System.Drawing.Point(420, 19)
        Me.btn_Hin_Lang.Name = "btn_Hin_Lang"
        Me.btn_Hin_Lang.Size = New System.Drawing.Size(42, 25)
        Me.btn_Hin_Lang.TabIndex = 43
        Me.btn_Hin_Lang.Text = "हिंदी"
        Me.btn_Hin_Lang.UseVisualStyleBackColor = False
        '
        'btn_Eng_Lang
        '
        Me.btn_Eng_Lang.BackColor = System.Drawing.Color.Silver
        Me.btn_Eng_Lang.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Eng_Lang.Enabled = False
        Me.btn_Eng_Lang.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Eng_Lang.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.btn_Eng_Lang.Location = New System.Drawing.Point(374, 19)
        Me.btn_Eng_Lang.Name = "btn_Eng_Lang"
        Me.btn_Eng_Lang.Size = New System.Drawing.Size(47, 25)
        Me.btn_Eng_Lang.TabIndex = 44
        Me.btn_Eng_Lang.Text = "Eng"
        Me.btn_Eng_Lang.UseVisualStyleBackColor = False
        '
        'btn_UpdateQues
        '
        Me.btn_UpdateQues.Enabled = False
        Me.btn_UpdateQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_UpdateQues.Location = New System.Drawing.Point(356, 347)
        Me.btn_UpdateQues.Name = "btn_UpdateQues"
        Me.btn_UpdateQues.Size = New System.Drawing.Size(104, 32)
        Me.btn_UpdateQues.TabIndex = 42
        Me.btn_UpdateQues.Text = "&Update"
        Me.btn_UpdateQues.UseVisualStyleBackColor = True
        Me.btn_UpdateQues.Visible = False
        '
        'txt_QuesAns
        '
        Me.txt_QuesAns.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesAns.Location = New System.Drawing.Point(148, 353)
        Me.txt_QuesAns.Name = "txt_QuesAns"
        Me.txt_QuesAns.ReadOnly = True
        Me.txt_QuesAns.Size = New System.Drawing.Size(55, 26)
        Me.txt_QuesAns.TabIndex = 41
        Me.txt_QuesAns.Text = "Ans"
        Me.txt_QuesAns.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt_QuesAns.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(7, 357)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(135, 18)
        Me.Label43.TabIndex = 40
        Me.Label43.Text = "Correct Answer :"
        Me.Label43.Visible = False
        '
        'txt_OptDEng
        '
        Me.txt_OptDEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptDEng.Location = New System.Drawing.Point(47, 302)
        Me.txt_OptDEng.Multiline = True
        Me.txt_OptDEng.Name = "txt_OptDEng"
        Me.txt_OptDEng.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_OptDEng.Size = New System.Drawing.Size(413, 39)
        Me.txt_OptDEng.TabIndex = 39
        Me.txt_OptDEng.Text = "Option D"
        '
        'txt_OptCEng
        '
        Me.txt_OptCEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptCEng.Location = New System.Drawing.Point(47, 255)
        Me.txt_OptCEng.Multiline = True
        Me.txt_OptCEng.Name = "txt_OptCEng"
        Me.txt_OptCEng.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_OptCEng.Size = New System.Drawing.Size(413, 39)
        Me.txt_OptCEng.TabIndex = 38
        Me.txt_OptCEng.Text = "Option C"
        '
        'txt_OptBEng
        '
        Me.txt_OptBEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptBEng.Location = New System.Drawing.Point(47, 208)
        Me.txt_OptBEng.Multiline = True
        Me.txt_OptBEng.Name = "txt_OptBEng"
        Me.txt_OptBEng.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_OptBEng.Size = New System.Drawing.Size(413, 39)
        Me.txt_OptBEng.TabIndex = 37
        Me.txt_OptBEng.Text = "Option B"
        '
        'txt_OptAEng
        '
        Me.txt_OptAEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OptAEng.Location = New System.Drawing.Point(46, 162)
        Me.txt_OptAEng.Multiline = True
        Me.txt_OptAEng.Name = "txt_OptAEng"
        Me.txt_OptAEng.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_OptAEng.Size = New System.Drawing.Size(414, 38)
        Me.txt_OptAEng.TabIndex = 36
        Me.txt_OptAEng.Text = "Option A"
        '
        'btn_OptD
        '
        Me.btn_OptD.AutoSize = True
        Me.btn_OptD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptD.Location = New System.Drawing.Point(8, 308)
        Me.btn_OptD.Name = "btn_OptD"
        Me.btn_OptD.Size = New System.Drawing.Size(34, 17)
        Me.btn_OptD.TabIndex = 35
        Me.btn_OptD.TabStop = True
        Me.btn_OptD.Text = "D"
        Me.btn_OptD.UseVisualStyleBackColor = True
        '
        'btn_OptC
        '
        Me.btn_OptC.AutoSize = True
        Me.btn_OptC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptC.Location = New System.Drawing.Point(9, 267)
        Me.btn_OptC.Name = "btn_OptC"
        Me.btn_OptC.Size = New System.Drawing.Size(33, 17)
        Me.btn_OptC.TabIndex = 34
        Me.btn_OptC.TabStop = True
        Me.btn_OptC.Text = "C"
        Me.btn_OptC.UseVisualStyleBackColor = True
        '
        'btn_OptB
        '
        Me.btn_OptB.AutoSize = True
        Me.btn_OptB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptB.Location = New System.Drawing.Point(9, 220)
        Me.btn_OptB.Name = "btn_OptB"
        Me.btn_OptB.Size = New System.Drawing.Size(33, 17)
        Me.btn_OptB.TabIndex = 33
        Me.btn_OptB.TabStop = True
        Me.btn_OptB.Text = "B"
        Me.btn_OptB.UseVisualStyleBackColor = True
        '
        'btn_OptA
        '
        Me.btn_OptA.AutoSize = True
        Me.btn_OptA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OptA.Location = New System.Drawing.Point(10, 174)
        Me.btn_OptA.Name = "btn_OptA"
        Me.btn_OptA.Size = New System.Drawing.Size(33, 17)
        Me.btn_OptA.TabIndex = 32
        Me.btn_OptA.TabStop = True
        Me.btn_OptA.Text = "A"
        Me.btn_OptA.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(7, 139)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(69, 16)
        Me.Label44.TabIndex = 31
        Me.Label44.Text = "Options :"
        '
        'txt_QuesNameEng
        '
        Me.txt_QuesNameEng.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesNameEng.Location = New System.Drawing.Point(10, 76)
        Me.txt_QuesNameEng.Multiline = True
        Me.txt_QuesNameEng.Name = "txt_QuesNameEng"
        Me.txt_QuesNameEng.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_QuesNameEng.Size = New System.Drawing.Size(451, 60)
        Me.txt_QuesNameEng.TabIndex = 30
        Me.txt_QuesNameEng.Text = "Question"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(7, 55)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(69, 16)
        Me.Label45.TabIndex = 29
        Me.Label45.Text = "Question"
        '
        'ProgressBar_Searching
        '
        Me.ProgressBar_Searching.Location = New System.Drawing.Point(291, 22)
        Me.ProgressBar_Searching.Name = "ProgressBar_Searching"
        Me.ProgressBar_Searching.Size = New System.Drawing.Size(60, 21)
        Me.ProgressBar_Searching.TabIndex = 28
        '
        'btn_SearchQues
        '
        Me.btn_SearchQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_SearchQues.Location = New System.Drawing.Point(204, 19)
        Me.btn_SearchQues.Name = "btn_SearchQues"
        Me.btn_SearchQues.Size = New System.Drawing.Size(69, 25)
        Me.btn_SearchQues.TabIndex = 27
        Me.btn_SearchQues.Text = "Searc&h"
        Me.btn_SearchQues.UseVisualStyleBackColor = True
        '
        'txt_QuesNo
        '
        Me.txt_QuesNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_QuesNo.Location = New System.Drawing.Point(139, 20)
        Me.txt_QuesNo.Name = "txt_QuesNo"
        Me.txt_QuesNo.Size = New System.Drawing.Size(59, 24)
        Me.txt_QuesNo.TabIndex = 26
        Me.txt_QuesNo.Text = "0"
        Me.txt_QuesNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(5, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(133, 16)
        Me.Label46.TabIndex = 25
        Me.Label46.Text = "Practice Ques.No."
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(-1, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(756, 43)
        Me.Label29.TabIndex = 73
        Me.Label29.Text = "DASHBOARD ACTIVITY"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UsernameLabel
        '
        Me.UsernameLabel.BackColor = System.Drawing.Color.White
        Me.UsernameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsernameLabel.ForeColor = System.Drawing.Color.Black
        Me.UsernameLabel.Location = New System.Drawing.Point(9, 80)
        Me.UsernameLabel.Name = "UsernameLabel"
        Me.UsernameLabel.Size = New System.Drawing.Size(109, 23)
        Me.UsernameLabel.TabIndex = 53
        Me.UsernameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(9, 36)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(109, 23)
        Me.Label48.TabIndex = 53
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PasswordLabel
        '
        Me.PasswordLabel.BackColor = System.Drawing.Color.White
        Me.PasswordLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordLabel.ForeColor = System.Drawing.Color.Black
        Me.PasswordLabel.Location = New System.Drawing.Point(9, 122)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(88, 23)
        Me.PasswordLabel.TabIndex = 55
        Me.PasswordLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_LoginOnline
        '
        Me.btn_LoginOnline.BackColor = System.Drawing.Color.Transparent
        Me.btn_LoginOnline.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LoginOnline.ForeColor = System.Drawing.Color.Black
        Me.btn_LoginOnline.Location = New System.Drawing.Point(147, 160)
        Me.btn_LoginOnline.Name = "btn_LoginOnline"
        Me.btn_LoginOnline.Size = New System.Drawing.Size(84, 37)
        Me.btn_LoginOnline.TabIndex = 57
        Me.btn_LoginOnline.Text = "&Login"
        Me.btn_LoginOnline.UseVisualStyleBackColor = False
        '
        'btn_Reset
        '
        Me.btn_Reset.BackColor = System.Drawing.Color.Transparent
        Me.btn_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Reset.ForeColor = System.Drawing.Color.Black
        Me.btn_Reset.Location = New System.Drawing.Point(237, 160)
        Me.btn_Reset.Name = "btn_Reset"
        Me.btn_Reset.Size = New System.Drawing.Size(84, 37)
        Me.btn_Reset.TabIndex = 58
        Me.btn_Reset.Text = "&Refresh"
        Me.btn_Reset.UseVisualStyleBackColor = False
        '
        'txt_conn_file
        '
        Me.txt_conn_file.BackColor = System.Drawing.Color.White
        Me.txt_conn_file.ForeColor = System.Drawing.Color.Black
        Me.txt_conn_file.Location = New System.Drawing.Point(116, 0)
        Me.txt_conn_file.Name = "txt_conn_file"
        Me.txt_conn_file.Size = New System.Drawing.Size(205, 20)
        Me.txt_conn_file.TabIndex = 73
        Me.txt_conn_file.TabStop = False
        Me.txt_conn_file.Visible = False
        '
        'UsernameTextBox
        '
        Me.UsernameTextBox.BackColor = System.Drawing.Color.White
        Me.UsernameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UsernameTextBox.ForeColor = System.Drawing.Color.Black
        Me.UsernameTextBox.Location = New System.Drawing.Point(124, 78)
        Me.UsernameTextBox.Name = "UsernameTextBox"
        Me.UsernameTextBox.Size = New System.Drawing.Size(175, 24)
        Me.UsernameTextBox.TabIndex = 54
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.BackColor = System.Drawing.Color.White
        Me.PasswordTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordTextBox.ForeColor = System.Drawing.Color.Black
        Me.PasswordTextBox.Location = New System.Drawing.Point(124, 119)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(175, 24)
        Me.PasswordTextBox.TabIndex = 56
        '
        'txt_UserType
        '
        Me.txt_UserType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txt_UserType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txt_UserType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txt_UserType.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_UserType.FormattingEnabled = True
        Me.txt_UserType.Items.AddRange(New Object() {"Institute", "Admin"})
        Me.txt_UserType.Location = New System.Drawing.Point(124, 34)
        Me.txt_UserType.Name = "txt_UserType"
        Me.txt_UserType.Size = New System.Drawing.Size(175, 26)
        Me.txt_UserType.TabIndex = 74
        '
        'lbl_ForgotPassword
        '
        Me.lbl_ForgotPassword.AutoSize = True
        Me.lbl_ForgotPassword.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ForgotPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ForgotPassword.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lbl_ForgotPassword.Location = New System.Drawing.Point(10, 171)
        Me.lbl_ForgotPassword.Name = "lbl_ForgotPassword"
        Me.lbl_ForgotPassword.Size = New System.Drawing.Size(120, 16)
        Me.lbl_ForgotPassword.TabIndex = 79
        Me.lbl_ForgotPassword.TabStop = True
        '
        'btn_ConnectDBonline
        '
        Me.btn_ConnectDBonline.Enabled = False
        Me.btn_ConnectDBonline.Font = New System.Drawing.Font("Times New Roman", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_ConnectDBonline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btn_ConnectDBonline.Location = New System.Drawing.Point(12, 150)
        Me.btn_ConnectDBonline.Name = "btn_ConnectDBonline"
        Me.btn_ConnectDBonline.Size = New System.Drawing.Size(309, 48)
        Me.btn_ConnectDBonline.TabIndex = 57
        Me.btn_ConnectDBonline.Text = "&Click to Connect"
        Me.btn_ConnectDBonline.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(0, 127)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(52, 13)
        Me.Label35.TabIndex = 66
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(0, 101)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(43, 13)
        Me.Label36.TabIndex = 67
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(0, 153)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(51, 13)
        Me.Label34.TabIndex = 65
        '
        'txt_online_userid
        '
        Me.txt_online_userid.Enabled = False
        Me.txt_online_userid.Location = New System.Drawing.Point(61, 98)
        Me.txt_online_userid.Name = "txt_online_userid"
        Me.txt_online_userid.Size = New System.Drawing.Size(49, 20)
        Me.txt_online_userid.TabIndex = 69
        Me.txt_online_userid.TabStop = False
        '
        'txt_online_port
        '
        Me.txt_online_port.Enabled = False
        Me.txt_online_port.Location = New System.Drawing.Point(50, 68)
        Me.txt_online_port.Name = "txt_online_port"
        Me.txt_online_port.Size = New System.Drawing.Size(52, 20)
        Me.txt_online_port.TabIndex = 71
        Me.txt_online_port.TabStop = False
        '
        'txt_online_password
        '
        Me.txt_online_password.Enabled = False
        Me.txt_online_password.Location = New System.Drawing.Point(61, 124)
        Me.txt_online_password.Name = "txt_online_password"
        Me.txt_online_password.Size = New System.Drawing.Size(49, 20)
        Me.txt_online_password.TabIndex = 70
        Me.txt_online_password.TabStop = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(8, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(26, 13)
        Me.Label37.TabIndex = 63
        '
        'txt_online_database
        '
        Me.txt_online_database.Enabled = False
        Me.txt_online_database.Location = New System.Drawing.Point(61, 150)
        Me.txt_online_database.Name = "txt_online_database"
        Me.txt_online_database.Size = New System.Drawing.Size(49, 20)
        Me.txt_online_database.TabIndex = 68
        Me.txt_online_database.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(36, 13)
        Me.Label38.TabIndex = 64
        '
        'ListBox_online
        '
        Me.ListBox_online.FormattingEnabled = True
        Me.ListBox_online.Location = New System.Drawing.Point(112, 65)
        Me.ListBox_online.Name = "ListBox_online"
        Me.ListBox_online.Size = New System.Drawing.Size(46, 95)
        Me.ListBox_online.TabIndex = 75
        '
        'txt_online_server
        '
        Me.txt_online_server.Enabled = False
        Me.txt_online_server.Location = New System.Drawing.Point(50, 45)
        Me.txt_online_server.Name = "txt_online_server"
        Me.txt_online_server.Size = New System.Drawing.Size(52, 20)
        Me.txt_online_server.TabIndex = 72
        Me.txt_online_server.TabStop = False
        '
        'txt_online_ConnInfo
        '
        Me.txt_online_ConnInfo.Location = New System.Drawing.Point(14, 19)
        Me.txt_online_ConnInfo.Name = "txt_online_ConnInfo"
        Me.txt_online_ConnInfo.Size = New System.Drawing.Size(138, 20)
        Me.txt_online_ConnInfo.TabIndex = 74
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(24, 32)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(109, 23)
        Me.Label51.TabIndex = 53
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(24, 250)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(109, 23)
        Me.Label50.TabIndex = 53
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(24, 68)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(109, 23)
        Me.Label52.TabIndex = 53
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(24, 284)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(109, 23)
        Me.Label67.TabIndex = 53
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Lisc_type
        '
        Me.lbl_Lisc_type.BackColor = System.Drawing.Color.White
        Me.lbl_Lisc_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Lisc_type.ForeColor = System.Drawing.Color.Black
        Me.lbl_Lisc_type.Location = New System.Drawing.Point(241, 283)
        Me.lbl_Lisc_type.Name = "lbl_Lisc_type"
        Me.lbl_Lisc_type.Size = New System.Drawing.Size(22, 23)
        Me.lbl_Lisc_type.TabIndex = 53
        Me.lbl_Lisc_type.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Lisc_type.Visible = False
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(26, 107)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 23)
        Me.Label49.TabIndex = 55
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(24, 141)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(109, 23)
        Me.Label53.TabIndex = 53
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(257, 107)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(62, 23)
        Me.Label64.TabIndex = 55
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Submit
        '
        Me.btn_Submit.BackColor = System.Drawing.Color.Transparent
        Me.btn_Submit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Submit.ForeColor = System.Drawing.Color.Black
        Me.btn_Submit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Submit.Location = New System.Drawing.Point(286, 313)
        Me.btn_Submit.Name = "btn_Submit"
        Me.btn_Submit.Size = New System.Drawing.Size(66, 36)
        Me.btn_Submit.TabIndex = 64
        Me.btn_Submit.Text = "&Save"
        Me.btn_Submit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Submit.UseVisualStyleBackColor = False
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(24, 176)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(96, 23)
        Me.Label54.TabIndex = 53
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(314, 178)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(62, 23)
        Me.Label65.TabIndex = 53
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.Visible = False
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.Color.Transparent
        Me.btn_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Close.ForeColor = System.Drawing.Color.Black
        Me.btn_Close.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Close.Location = New System.Drawing.Point(358, 312)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(73, 36)
        Me.btn_Close.TabIndex = 65
        Me.btn_Close.Text = "&Close"
        Me.btn_Close.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_Close.UseVisualStyleBackColor = False
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(24, 210)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(90, 23)
        Me.Label63.TabIndex = 53
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(314, 212)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(70, 23)
        Me.Label66.TabIndex = 53
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.Visible = False
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(24, 317)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(96, 23)
        Me.Label68.TabIndex = 53
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_custTP
        '
        Me.lbl_custTP.BackColor = System.Drawing.Color.White
        Me.lbl_custTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_custTP.ForeColor = System.Drawing.Color.Black
        Me.lbl_custTP.Location = New System.Drawing.Point(315, 248)
        Me.lbl_custTP.Name = "lbl_custTP"
        Me.lbl_custTP.Size = New System.Drawing.Size(70, 25)
        Me.lbl_custTP.TabIndex = 53
        Me.lbl_custTP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_custTP.Visible = False
        '
        'txt_Mob_New
        '
        Me.txt_Mob_New.BackColor = System.Drawing.Color.White
        Me.txt_Mob_New.Enabled = False
        Me.txt_Mob_New.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Mob_New.ForeColor = System.Drawing.Color.Black
        Me.txt_Mob_New.Location = New System.Drawing.Point(139, 32)
        Me.txt_Mob_New.MaxLength = 10
        Me.txt_Mob_New.Name = "txt_Mob_New"
        Me.txt_Mob_New.Size = New System.Drawing.Size(157, 22)
        Me.txt_Mob_New.TabIndex = 54
        '
        'txt_email_new
        '
        Me.txt_email_new.BackColor = System.Drawing.Color.White
        Me.txt_email_new.Enabled = False
        Me.txt_email_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_email_new.ForeColor = System.Drawing.Color.Black
        Me.txt_email_new.Location = New System.Drawing.Point(139, 70)
        Me.txt_email_new.Name = "txt_email_new"
        Me.txt_email_new.Size = New System.Drawing.Size(277, 22)
        Me.txt_email_new.TabIndex = 55
        '
        'txt_ins_name_new
        '
        Me.txt_ins_name_new.BackColor = System.Drawing.Color.White
        Me.txt_ins_name_new.Enabled = False
        Me.txt_ins_name_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ins_name_new.ForeColor = System.Drawing.Color.Black
        Me.txt_ins_name_new.Location = New System.Drawing.Point(139, 143)
        Me.txt_ins_name_new.Name = "txt_ins_name_new"
        Me.txt_ins_name_new.Size = New System.Drawing.Size(277, 22)
        Me.txt_ins_name_new.TabIndex = 58
        '
        'txt_city_new
        '
        Me.txt_city_new.BackColor = System.Drawing.Color.White
        Me.txt_city_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_city_new.ForeColor = System.Drawing.Color.Black
        Me.txt_city_new.Location = New System.Drawing.Point(139, 178)
        Me.txt_city_new.MaxLength = 30
        Me.txt_city_new.Name = "txt_city_new"
        Me.txt_city_new.Size = New System.Drawing.Size(157, 22)
        Me.txt_city_new.TabIndex = 59
        '
        'txt_status_new
        '
        Me.txt_status_new.BackColor = System.Drawing.Color.White
        Me.txt_status_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_status_new.ForeColor = System.Drawing.Color.Black
        Me.txt_status_new.Location = New System.Drawing.Point(368, 178)
        Me.txt_status_new.Name = "txt_status_new"
        Me.txt_status_new.Size = New System.Drawing.Size(63, 22)
        Me.txt_status_new.TabIndex = 54
        Me.txt_status_new.TabStop = False
        Me.txt_status_new.Visible = False
        '
        'txt_msg1
        '
        Me.txt_msg1.BackColor = System.Drawing.Color.White
        Me.txt_msg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_msg1.ForeColor = System.Drawing.Color.Black
        Me.txt_msg1.Location = New System.Drawing.Point(290, 276)
        Me.txt_msg1.Name = "txt_msg1"
        Me.txt_msg1.Size = New System.Drawing.Size(63, 22)
        Me.txt_msg1.TabIndex = 54
        Me.txt_msg1.TabStop = False
        Me.txt_msg1.Visible = False
        '
        'txt_msg2
        '
        Me.txt_msg2.BackColor = System.Drawing.Color.White
        Me.txt_msg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_msg2.ForeColor = System.Drawing.Color.Black
        Me.txt_msg2.Location = New System.Drawing.Point(359, 277)
        Me.txt_msg2.Name = "txt_msg2"
        Me.txt_msg2.Size = New System.Drawing.Size(63, 22)
        Me.txt_msg2.TabIndex = 54
        Me.txt_msg2.TabStop = False
        Me.txt_msg2.Visible = False
        '
        'txt_pincode_new
        '
        Me.txt_pincode_new.BackColor = System.Drawing.Color.White
        Me.txt_pincode_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pincode_new.ForeColor = System.Drawing.Color.Black
        Me.txt_pincode_new.Location = New System.Drawing.Point(139, 212)
        Me.txt_pincode_new.MaxLength = 6
        Me.txt_pincode_new.Name = "txt_pincode_new"
        Me.txt_pincode_new.Size = New System.Drawing.Size(101, 22)
        Me.txt_pincode_new.TabIndex = 60
        '
        'txt_regdate_new
        '
        Me.txt_regdate_new.BackColor = System.Drawing.Color.White
        Me.txt_regdate_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_regdate_new.ForeColor = System.Drawing.Color.Black
        Me.txt_regdate_new.Location = New System.Drawing.Point(377, 212)
        Me.txt_regdate_new.Name = "txt_regdate_new"
        Me.txt_regdate_new.Size = New System.Drawing.Size(93, 22)
        Me.txt_regdate_new.TabIndex = 54
        Me.txt_regdate_new.TabStop = False
        Me.txt_regdate_new.Visible = False
        '
        'txt_pass_new
        '
        Me.txt_pass_new.BackColor = System.Drawing.Color.White
        Me.txt_pass_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pass_new.ForeColor = System.Drawing.Color.Black
        Me.txt_pass_new.Location = New System.Drawing.Point(139, 107)
        Me.txt_pass_new.MaxLength = 20
        Me.txt_pass_new.Name = "txt_pass_new"
        Me.txt_pass_new.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_pass_new.Size = New System.Drawing.Size(101, 22)
        Me.txt_pass_new.TabIndex = 56
        '
        'txt_pass_new1
        '
        Me.txt_pass_new1.BackColor = System.Drawing.Color.White
        Me.txt_pass_new1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_pass_new1.ForeColor = System.Drawing.Color.Black
        Me.txt_pass_new1.Location = New System.Drawing.Point(325, 107)
        Me.txt_pass_new1.MaxLength = 20
        Me.txt_pass_new1.Name = "txt_pass_new1"
        Me.txt_pass_new1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_pass_new1.Size = New System.Drawing.Size(91, 22)
        Me.txt_pass_new1.TabIndex = 57
        '
        'txt_cust_type_new
        '
        Me.txt_cust_type_new.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txt_cust_type_new.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txt_cust_type_new.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cust_type_new.FormattingEnabled = True
        Me.txt_cust_type_new.Items.AddRange(New Object() {"Institute", "Admin"})
        Me.txt_cust_type_new.Location = New System.Drawing.Point(139, 248)
        Me.txt_cust_type_new.Name = "txt_cust_type_new"
        Me.txt_cust_type_new.Size = New System.Drawing.Size(101, 24)
        Me.txt_cust_type_new.TabIndex = 61
        '
        'txt_lisc_type
        '
        Me.txt_lisc_type.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txt_lisc_type.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txt_lisc_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txt_lisc_type.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_lisc_type.FormattingEnabled = True
        Me.txt_lisc_type.Items.AddRange(New Object() {"Single User", "Multi User"})
        Me.txt_lisc_type.Location = New System.Drawing.Point(139, 282)
        Me.txt_lisc_type.Name = "txt_lisc_type"
        Me.txt_lisc_type.Size = New System.Drawing.Size(101, 24)
        Me.txt_lisc_type.TabIndex = 62
        '
        'txt_cust_type_PT
        '
        Me.txt_cust_type_PT.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.txt_cust_type_PT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.txt_cust_type_PT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txt_cust_type_PT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_cust_type_PT.FormattingEnabled = True
        Me.txt_cust_type_PT.Items.AddRange(New Object() {"Pnt", "Tmp"})
        Me.txt_cust_type_PT.Location = New System.Drawing.Point(377, 248)
        Me.txt_cust_type_PT.Name = "txt_cust_type_PT"
        Me.txt_cust_type_PT.Size = New System.Drawing.Size(54, 24)
        Me.txt_cust_type_PT.TabIndex = 61
        Me.txt_cust_type_PT.Visible = False
        '
        'txt_renew_date
        '
        Me.txt_renew_date.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_renew_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_renew_date.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.txt_renew_date.Location = New System.Drawing.Point(139, 318)
        Me.txt_renew_date.Name = "txt_renew_date"
        Me.txt_renew_date.Size = New System.Drawing.Size(101, 22)
        Me.txt_renew_date.TabIndex = 63
        '
        'frm_MCQDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 521)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.txt_UserName)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label29)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_MCQDashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_MCQDashboard"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Img_ProfilePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGrid_PayReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_delete_top_to.ResumeLayout(False)
        Me.GroupBox_delete_top_to.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.cust_Picture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_MarOpt.ResumeLayout(False)
        Me.GroupBox_MarOpt.PerformLayout()
        Me.GroupBox_QuesMar.ResumeLayout(False)
        Me.GroupBox_QuesMar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
