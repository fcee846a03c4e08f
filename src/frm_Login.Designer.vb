<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Login
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Login))
        Me.lbl_Suggest_Request = New System.Windows.Forms.LinkLabel
        Me.Version = New System.Windows.Forms.Label
        Me.txt_Password = New System.Windows.Forms.TextBox
        Me.txt_UserName = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btn_login_link = New System.Windows.Forms.LinkLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Suggest_Request
        '
        Me.lbl_Suggest_Request.AutoSize = True
        Me.lbl_Suggest_Request.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Suggest_Request.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Suggest_Request.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lbl_Suggest_Request.Location = New System.Drawing.Point(590, 366)
        Me.lbl_Suggest_Request.Name = "lbl_Suggest_Request"
        Me.lbl_Suggest_Request.Size = New System.Drawing.Size(120, 16)
        Me.lbl_Suggest_Request.TabIndex = 79
        Me.lbl_Suggest_Request.TabStop = True
        Me.lbl_Suggest_Request.Text = "Forgot Password ?"
        '
        'Version
        '
        Me.Version.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Version.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.Location = New System.Drawing.Point(101, 675)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(78, 20)
        Me.Version.TabIndex = 80
        Me.Version.Text = "Version {0}.{0:00}"
        '
        'txt_Password
        '
        Me.txt_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Password.Location = New System.Drawing.Point(387, 315)
        Me.txt_Password.Name = "txt_Password"
        Me.txt_Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_Password.Size = New System.Drawing.Size(234, 29)
        Me.txt_Password.TabIndex = 75
        Me.txt_Password.Text = "ccc"
        '
        'txt_UserName
        '
        Me.txt_UserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_UserName.Location = New System.Drawing.Point(387, 265)
        Me.txt_UserName.Name = "txt_UserName"
        Me.txt_UserName.Size = New System.Drawing.Size(234, 29)
        Me.txt_UserName.TabIndex = 74
        Me.txt_UserName.Text = "ccc"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.logo_acti_2
        Me.PictureBox2.Location = New System.Drawing.Point(93, 1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(137, 154)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 81
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'btn_login_link
        '
        Me.btn_login_link.AutoSize = True
        Me.btn_login_link.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn_login_link.DisabledLinkColor = System.Drawing.Color.Coral
        Me.btn_login_link.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_login_link.ForeColor = System.Drawing.Color.Black
        Me.btn_login_link.Image = My.Resources.Resources.btn_back
        Me.btn_login_link.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.btn_login_link.LinkColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btn_login_link.Location = New System.Drawing.Point(462, 364)
        Me.btn_login_link.Name = "btn_login_link"
        Me.btn_login_link.Size = New System.Drawing.Size(73, 29)
        Me.btn_login_link.TabIndex = 76
        Me.btn_login_link.TabStop = True
        Me.btn_login_link.Text = "Log&in"
        Me.btn_login_link.VisitedLinkColor = System.Drawing.Color.Red
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Image = My.Resources.Resources.LOGIN_PAJ_1
        Me.PictureBox1.Location = New System.Drawing.Point(-72, -19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1080, 651)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.logo_acti_1
        Me.PictureBox3.Location = New System.Drawing.Point(614, 479)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(227, 113)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 82
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'frm_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(929, 628)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lbl_Suggest_Request)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.btn_login_link)
        Me.Controls.Add(Me.txt_Password)
        Me.Controls.Add(Me.txt_UserName)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login : CCC Practice Test Demo"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Suggest_Request As System.Windows.Forms.LinkLabel
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents btn_login_link As System.Windows.Forms.LinkLabel
    Friend WithEvents txt_Password As System.Windows.Forms.TextBox
    Friend WithEvents txt_UserName As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

End Class
