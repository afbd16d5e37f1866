<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeeRecords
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SeeRecords))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lv_data = New System.Windows.Forms.ListView()
        Me.Cmbrowpick = New System.Windows.Forms.ComboBox()
        Me.Btn_findrow = New System.Windows.Forms.Button()
        Me.Btn_summary = New System.Windows.Forms.Button()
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
        Me.Panel1.Size = New System.Drawing.Size(1195, 150)
        Me.Panel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 28.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(347, 49)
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
        'lv_data
        '
        Me.lv_data.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lv_data.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lv_data.Font = New System.Drawing.Font("Times New Roman", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lv_data.GridLines = True
        Me.lv_data.HideSelection = False
        Me.lv_data.Location = New System.Drawing.Point(12, 229)
        Me.lv_data.Name = "lv_data"
        Me.lv_data.Size = New System.Drawing.Size(1158, 381)
        Me.lv_data.TabIndex = 3
        Me.lv_data.UseCompatibleStateImageBehavior = False
        Me.lv_data.View = System.Windows.Forms.View.Details
        '
        'Cmbrowpick
        '
        Me.Cmbrowpick.AllowDrop = True
        Me.Cmbrowpick.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmbrowpick.DropDownWidth = 400
        Me.Cmbrowpick.Font = New System.Drawing.Font("Times New Roman", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cmbrowpick.FormattingEnabled = True
        Me.Cmbrowpick.Location = New System.Drawing.Point(12, 187)
        Me.Cmbrowpick.Name = "Cmbrowpick"
        Me.Cmbrowpick.Size = New System.Drawing.Size(339, 39)
        Me.Cmbrowpick.TabIndex = 5
        '
        'Btn_findrow
        '
        Me.Btn_findrow.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_findrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_findrow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_findrow.Font = New System.Drawing.Font("Times New Roman", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_findrow.Location = New System.Drawing.Point(378, 187)
        Me.Btn_findrow.Name = "Btn_findrow"
        Me.Btn_findrow.Size = New System.Drawing.Size(144, 39)
        Me.Btn_findrow.TabIndex = 6
        Me.Btn_findrow.Text = "FIND"
        Me.Btn_findrow.UseVisualStyleBackColor = False
        '
        'Btn_summary
        '
        Me.Btn_summary.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Btn_summary.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Btn_summary.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_summary.Font = New System.Drawing.Font("Times New Roman", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_summary.Location = New System.Drawing.Point(964, 187)
        Me.Btn_summary.Name = "Btn_summary"
        Me.Btn_summary.Size = New System.Drawing.Size(205, 39)
        Me.Btn_summary.TabIndex = 7
        Me.Btn_summary.Text = "SUMMARY"
        Me.Btn_summary.UseVisualStyleBackColor = False
        '
        'SeeRecords
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Purple
        Me.ClientSize = New System.Drawing.Size(1182, 653)
        Me.Controls.Add(Me.Btn_summary)
        Me.Controls.Add(Me.Btn_findrow)
        Me.Controls.Add(Me.Cmbrowpick)
        Me.Controls.Add(Me.lv_data)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "SeeRecords"
        Me.Text = "BSCS-1A REGISTRATION SYSTEM"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lv_data As ListView
    Friend WithEvents Cmbrowpick As ComboBox
    Friend WithEvents Btn_findrow As Button
    Friend WithEvents Btn_summary As Button
End Class
