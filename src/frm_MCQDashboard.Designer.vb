<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_MCQDashboard
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btn_ExamDemo As System.Windows.Forms.Button
    Friend WithEvents btn_UpgradeAppln As System.Windows.Forms.Button
    Friend WithEvents btn_UpdateProfile As System.Windows.Forms.Button
    Friend WithEvents btn_Help As System.Windows.Forms.Button
    Friend WithEvents btn_UpgradeDatabase As System.Windows.Forms.Button
    Friend WithEvents btn_ContactUs As System.Windows.Forms.Button
    Friend WithEvents btn_PracticeDemo As System.Windows.Forms.Button
    Friend WithEvents txt_UserName As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_Address As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_eMail As System.Windows.Forms.Label
    Friend WithEvents lbl_Mob As System.Windows.Forms.Label
    Friend WithEvents lbl_LoginName As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Img_ProfilePicture As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DataGrid_PayReport As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox_delete_top_to As System.Windows.Forms.GroupBox
    Friend WithEvents txt_delete_upto As System.Windows.Forms.TextBox
    Friend WithEvents btn_delete_top_to As System.Windows.Forms.Button
    Friend WithEvents btn_ImportQues As System.Windows.Forms.Button
    Friend WithEvents txt_StudentName As System.Windows.Forms.TextBox
    Friend WithEvents lbl_TotCount As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btn_Export_Excel As System.Windows.Forms.Button
    Friend WithEvents btn_Display As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txt_RegStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents cust_Picture As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_sms_update As System.Windows.Forms.LinkLabel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents btn_MailAdv As System.Windows.Forms.Button
    Friend WithEvents txt_smstotalCount As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txt_smsBalCount As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbl_Client_Website As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btn_SMSAdv As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lbl_Client_Mob As System.Windows.Forms.Label
    Friend WithEvents lbl_Client_eMail As System.Windows.Forms.Label
    Friend WithEvents lbl_Client_add As System.Windows.Forms.Label
    Friend WithEvents lbl_Client_Name As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_MarOpt As System.Windows.Forms.GroupBox
    Friend WithEvents txt_OptDMar As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptCMar As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptBMar As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptAMar As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_QuesMar As System.Windows.Forms.GroupBox
    Friend WithEvents txt_QuesNameMar As System.Windows.Forms.TextBox
    Friend WithEvents btn_Hin_Lang As System.Windows.Forms.Button
    Friend WithEvents btn_Eng_Lang As System.Windows.Forms.Button
    Friend WithEvents btn_UpdateQues As System.Windows.Forms.Button
    Friend WithEvents txt_QuesAns As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txt_OptDEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptCEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptBEng As System.Windows.Forms.TextBox
    Friend WithEvents txt_OptAEng As System.Windows.Forms.TextBox
    Friend WithEvents btn_OptD As System.Windows.Forms.RadioButton
    Friend WithEvents btn_OptC As System.Windows.Forms.RadioButton
    Friend WithEvents btn_OptB As System.Windows.Forms.RadioButton
    Friend WithEvents btn_OptA As System.Windows.Forms.RadioButton
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txt_QuesNameEng As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Searching As System.Windows.Forms.ProgressBar
    Friend WithEvents btn_SearchQues As System.Windows.Forms.Button
    Friend WithEvents txt_QuesNo As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents UsernameLabel As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents btn_LoginOnline As System.Windows.Forms.Button
    Friend WithEvents btn_Reset As System.Windows.Forms.Button
    Friend WithEvents txt_conn_file As System.Windows.Forms.TextBox
    Friend WithEvents UsernameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txt_UserType As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ForgotPassword As System.Windows.Forms.LinkLabel
    Friend WithEvents btn_ConnectDBonline As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txt_online_userid As System.Windows.Forms.TextBox
    Friend WithEvents txt_online_port As System.Windows.Forms.TextBox
    Friend WithEvents txt_online_password As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txt_online_database As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ListBox_online As System.Windows.Forms.ListBox
    Friend WithEvents txt_online_server As System.Windows.Forms.TextBox
    Friend WithEvents txt_online_ConnInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents lbl_Lisc_type As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents btn_Submit As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents lbl_custTP As System.Windows.Forms.Label
    Friend WithEvents txt_Mob_New As System.Windows.Forms.TextBox
    Friend WithEvents txt_email_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_ins_name_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_city_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_status_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_msg1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_msg2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_pincode_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_regdate_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_pass_new As System.Windows.Forms.TextBox
    Friend WithEvents txt_pass_new1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_cust_type_new As System.Windows.Forms.ComboBox
    Friend WithEvents txt_lisc_type As System.Windows.Forms.ComboBox
    Friend WithEvents txt_cust_type_PT As System.Windows.Forms.ComboBox
    Friend WithEvents txt_renew_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
