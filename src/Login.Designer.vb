<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Login_password = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Login_username = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Btn_login = New System.Windows.Forms.Button()
        Me.Btn_gotoregis = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_loginexit = New System.Windows.Forms.Button()
        Me.Btn_loginnew = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Plum
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(-4, -3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(907, 150)
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 28.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(213, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(589, 53)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "REGISTRATION SYSTEM"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(146, 146)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Login_password
        '
        Me.Login_password.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Login_password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Login_password.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Login_password.Location = New System.Drawing.Point(14, 294)
        Me.Login_password.Margin = New System.Windows.Forms.Padding(5)
        Me.Login_password.Multiline = False
        Me.Login_password.Name = "Login_password"
        Me.Login_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Login_password.Size = New System.Drawing.Size(419, 39)
        Me.Login_password.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 259)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 32)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Password:"
        '
        'Login_username
        '
        Me.Login_username.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Login_username.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Login_username.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Login_username.Location = New System.Drawing.Point(14, 215)
        Me.Login_username.Margin = New System.Windows.Forms.Padding(5)
        Me.Login_username.Multiline = True
        Me.Login_username.Name = "Login_username"
        Me.Login_username.Size = New System.Drawing.Size(419, 39)
        Me.Login_username.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(8, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 32)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Username:"
        '
        'Btn_login
        '
        Me.Btn_login.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_login.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_login.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_login.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_login.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_login.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Btn_login.Location = New System.Drawing.Point(14, 352)
        Me.Btn_login.Name = "Btn_login"
        Me.Btn_login.Size = New System.Drawing.Size(190, 53)
        Me.Btn_login.TabIndex = 13
        Me.Btn_login.Text = "LOGIN"
        Me.Btn_login.UseVisualStyleBackColor = False
        '
        'Btn_gotoregis
        '
        Me.Btn_gotoregis.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_gotoregis.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_gotoregis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_gotoregis.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_gotoregis.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_gotoregis.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Btn_gotoregis.Location = New System.Drawing.Point(18, 473)
        Me.Btn_gotoregis.Name = "Btn_gotoregis"
        Me.Btn_gotoregis.Size = New System.Drawing.Size(190, 53)
        Me.Btn_gotoregis.TabIndex = 14
        Me.Btn_gotoregis.Text = "REGISTER"
        Me.Btn_gotoregis.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(12, 425)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(337, 32)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Don't have an account yet?"
        '
        'Btn_loginexit
        '
        Me.Btn_loginexit.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_loginexit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_loginexit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_loginexit.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_loginexit.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_loginexit.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Btn_loginexit.Location = New System.Drawing.Point(680, 487)
        Me.Btn_loginexit.Name = "Btn_loginexit"
        Me.Btn_loginexit.Size = New System.Drawing.Size(190, 39)
        Me.Btn_loginexit.TabIndex = 16
        Me.Btn_loginexit.Text = "EXIT"
        Me.Btn_loginexit.UseVisualStyleBackColor = False
        '
        'Btn_loginnew
        '
        Me.Btn_loginnew.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_loginnew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_loginnew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_loginnew.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_loginnew.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_loginnew.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Btn_loginnew.Location = New System.Drawing.Point(218, 352)
        Me.Btn_loginnew.Name = "Btn_loginnew"
        Me.Btn_loginnew.Size = New System.Drawing.Size(105, 30)
        Me.Btn_loginnew.TabIndex = 17
        Me.Btn_loginnew.Text = "NEW"
        Me.Btn_loginnew.UseVisualStyleBackColor = False
        '
        'Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Purple
        Me.ClientSize = New System.Drawing.Size(882, 553)
        Me.Controls.Add(Me.Btn_loginnew)
        Me.Controls.Add(Me.Btn_loginexit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Btn_gotoregis)
        Me.Controls.Add(Me.Btn_login)
        Me.Controls.Add(Me.Login_password)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Login_username)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Login"
        Me.Text = "BSCS-1A Registration System"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Login_password As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Login_username As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Btn_login As Button
    Friend WithEvents Btn_gotoregis As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Btn_loginexit As Button
    Friend WithEvents Btn_loginnew As Button
End Class
