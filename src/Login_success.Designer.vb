<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login_success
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login_success))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Btn_logout = New System.Windows.Forms.Button()
        Me.btn_opendatabase = New System.Windows.Forms.Button()
        Me.btn_Displaydata = New System.Windows.Forms.Button()
        Me.btn_displayrecords = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Plum
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(-3, -3)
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
        'Btn_logout
        '
        Me.Btn_logout.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_logout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_logout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_logout.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_logout.Font = New System.Drawing.Font("Times New Roman", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_logout.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.Btn_logout.Location = New System.Drawing.Point(312, 472)
        Me.Btn_logout.Name = "Btn_logout"
        Me.Btn_logout.Size = New System.Drawing.Size(266, 69)
        Me.Btn_logout.TabIndex = 12
        Me.Btn_logout.Text = "LOG OUT"
        Me.Btn_logout.UseVisualStyleBackColor = False
        '
        'btn_opendatabase
        '
        Me.btn_opendatabase.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_opendatabase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_opendatabase.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_opendatabase.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_opendatabase.Font = New System.Drawing.Font("Times New Roman", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_opendatabase.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.btn_opendatabase.Location = New System.Drawing.Point(27, 172)
        Me.btn_opendatabase.Name = "btn_opendatabase"
        Me.btn_opendatabase.Size = New System.Drawing.Size(327, 108)
        Me.btn_opendatabase.TabIndex = 13
        Me.btn_opendatabase.Text = "OPEN DATABASE"
        Me.btn_opendatabase.UseVisualStyleBackColor = False
        '
        'btn_Displaydata
        '
        Me.btn_Displaydata.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_Displaydata.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_Displaydata.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Displaydata.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Displaydata.Font = New System.Drawing.Font("Times New Roman", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Displaydata.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.btn_Displaydata.Location = New System.Drawing.Point(27, 298)
        Me.btn_Displaydata.Name = "btn_Displaydata"
        Me.btn_Displaydata.Size = New System.Drawing.Size(327, 108)
        Me.btn_Displaydata.TabIndex = 14
        Me.btn_Displaydata.Text = "DISPLAY DATA IN NOTEPAD"
        Me.btn_Displaydata.UseVisualStyleBackColor = False
        '
        'btn_displayrecords
        '
        Me.btn_displayrecords.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_displayrecords.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_displayrecords.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_displayrecords.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_displayrecords.Font = New System.Drawing.Font("Times New Roman", 19.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_displayrecords.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.btn_displayrecords.Location = New System.Drawing.Point(527, 172)
        Me.btn_displayrecords.Name = "btn_displayrecords"
        Me.btn_displayrecords.Size = New System.Drawing.Size(327, 108)
        Me.btn_displayrecords.TabIndex = 15
        Me.btn_displayrecords.Text = "DISPLAY RECORDS"
        Me.btn_displayrecords.UseVisualStyleBackColor = False
        '
        'Login_success
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Purple
        Me.ClientSize = New System.Drawing.Size(882, 553)
        Me.Controls.Add(Me.btn_displayrecords)
        Me.Controls.Add(Me.btn_Displaydata)
        Me.Controls.Add(Me.btn_opendatabase)
        Me.Controls.Add(Me.Btn_logout)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Login_success"
        Me.Text = "BSCS-1A Registration System"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Btn_logout As Button
    Friend WithEvents btn_opendatabase As Button
    Friend WithEvents btn_Displaydata As Button
    Friend WithEvents btn_displayrecords As Button
End Class
