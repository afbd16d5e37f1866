<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Register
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Regis_id = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Regis_lastname = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Regis_firstname = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Regis_username = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Regis_password = New System.Windows.Forms.TextBox()
        Me.Btn_register = New System.Windows.Forms.Button()
        Me.Btn_gotologin = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Plum
        Me.Panel1.Controls.Add(Me.Label1)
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 173)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 32)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ID:"
        '
        'Regis_id
        '
        Me.Regis_id.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Regis_id.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Regis_id.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Regis_id.Location = New System.Drawing.Point(200, 170)
        Me.Regis_id.Margin = New System.Windows.Forms.Padding(5)
        Me.Regis_id.Name = "Regis_id"
        Me.Regis_id.Size = New System.Drawing.Size(419, 39)
        Me.Regis_id.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 32)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Last Name:"
        '
        'Regis_lastname
        '
        Me.Regis_lastname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Regis_lastname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Regis_lastname.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Regis_lastname.Location = New System.Drawing.Point(200, 225)
        Me.Regis_lastname.Margin = New System.Windows.Forms.Padding(5)
        Me.Regis_lastname.Name = "Regis_lastname"
        Me.Regis_lastname.Size = New System.Drawing.Size(419, 39)
        Me.Regis_lastname.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(8, 283)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 32)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "First Name:"
        '
        'Regis_firstname
        '
        Me.Regis_firstname.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Regis_firstname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Regis_firstname.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Regis_firstname.Location = New System.Drawing.Point(200, 280)
        Me.Regis_firstname.Margin = New System.Windows.Forms.Padding(5)
        Me.Regis_firstname.Name = "Regis_firstname"
        Me.Regis_firstname.Size = New System.Drawing.Size(419, 39)
        Me.Regis_firstname.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 338)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 32)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Username:"
        '
        'Regis_username
        '
        Me.Regis_username.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Regis_username.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Regis_username.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Regis_username.Location = New System.Drawing.Point(200, 335)
        Me.Regis_username.Margin = New System.Windows.Forms.Padding(5)
        Me.Regis_username.Name = "Regis_username"
        Me.Regis_username.Size = New System.Drawing.Size(419, 39)
        Me.Regis_username.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(8, 393)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 32)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Password:"
        '
        'Regis_password
        '
        Me.Regis_password.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Regis_password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Regis_password.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Regis_password.Location = New System.Drawing.Point(200, 390)
        Me.Regis_password.Margin = New System.Windows.Forms.Padding(5)
        Me.Regis_password.Name = "Regis_password"
        Me.Regis_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Regis_password.Size = New System.Drawing.Size(419, 39)
        Me.Regis_password.TabIndex = 11
        '
        'Btn_register
        '
        Me.Btn_register.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_register.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_register.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_register.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_register.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_register.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Btn_register.Location = New System.Drawing.Point(14, 460)
        Me.Btn_register.Name = "Btn_register"
        Me.Btn_register.Size = New System.Drawing.Size(190, 53)
        Me.Btn_register.TabIndex = 12
        Me.Btn_register.Text = "REGISTER"
        Me.Btn_register.UseVisualStyleBackColor = False
        '
        'Btn_gotologin
        '
        Me.Btn_gotologin.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_gotologin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_gotologin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_gotologin.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_gotologin.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_gotologin.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Btn_gotologin.Location = New System.Drawing.Point(680, 487)
        Me.Btn_gotologin.Name = "Btn_gotologin"
        Me.Btn_gotologin.Size = New System.Drawing.Size(190, 39)
        Me.Btn_gotologin.TabIndex = 13
        Me.Btn_gotologin.Text = "BACK"
        Me.Btn_gotologin.UseVisualStyleBackColor = False
        '
        'Register
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Purple
        Me.ClientSize = New System.Drawing.Size(882, 553)
        Me.Controls.Add(Me.Btn_gotologin)
        Me.Controls.Add(Me.Btn_register)
        Me.Controls.Add(Me.Regis_password)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Regis_username)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Regis_firstname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Regis_lastname)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Regis_id)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Register"
        Me.Text = "BSCS-1A Registration System"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Regis_id As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Regis_lastname As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Regis_firstname As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Regis_username As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Regis_password As TextBox
    Friend WithEvents Btn_register As Button
    Friend WithEvents Btn_gotologin As Button
End Class
