<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmView))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblDateOfNote = New System.Windows.Forms.Label()
        Me.btnCopyLogin = New System.Windows.Forms.Button()
        Me.btnCopyPass = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.Website = New System.Windows.Forms.Label()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.txtLogin = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.btnCopyWebsite = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Date of Note:"
        '
        'lblDateOfNote
        '
        Me.lblDateOfNote.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblDateOfNote.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateOfNote.Enabled = False
        Me.lblDateOfNote.Location = New System.Drawing.Point(101, 98)
        Me.lblDateOfNote.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDateOfNote.Name = "lblDateOfNote"
        Me.lblDateOfNote.Size = New System.Drawing.Size(206, 21)
        Me.lblDateOfNote.TabIndex = 15
        Me.lblDateOfNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCopyLogin
        '
        Me.btnCopyLogin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCopyLogin.BackgroundImage = CType(resources.GetObject("btnCopyLogin.BackgroundImage"), System.Drawing.Image)
        Me.btnCopyLogin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCopyLogin.Location = New System.Drawing.Point(483, 194)
        Me.btnCopyLogin.Name = "btnCopyLogin"
        Me.btnCopyLogin.Size = New System.Drawing.Size(32, 30)
        Me.btnCopyLogin.TabIndex = 44
        Me.btnCopyLogin.UseVisualStyleBackColor = False
        '
        'btnCopyPass
        '
        Me.btnCopyPass.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCopyPass.BackgroundImage = CType(resources.GetObject("btnCopyPass.BackgroundImage"), System.Drawing.Image)
        Me.btnCopyPass.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCopyPass.Location = New System.Drawing.Point(483, 241)
        Me.btnCopyPass.Name = "btnCopyPass"
        Me.btnCopyPass.Size = New System.Drawing.Size(32, 30)
        Me.btnCopyPass.TabIndex = 43
        Me.btnCopyPass.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 13)
        Me.Label6.TabIndex = 41
        Me.Label6.Text = "Login:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 244)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Password:"
        '
        'txtNote
        '
        Me.txtNote.Enabled = False
        Me.txtNote.Location = New System.Drawing.Point(101, 302)
        Me.txtNote.MaxLength = 150
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNote.Size = New System.Drawing.Size(376, 57)
        Me.txtNote.TabIndex = 38
        '
        'Website
        '
        Me.Website.AutoSize = True
        Me.Website.Location = New System.Drawing.Point(12, 305)
        Me.Website.Name = "Website"
        Me.Website.Size = New System.Drawing.Size(46, 13)
        Me.Website.TabIndex = 37
        Me.Website.Text = "Website"
        '
        'txtType
        '
        Me.txtType.Enabled = False
        Me.txtType.Location = New System.Drawing.Point(101, 152)
        Me.txtType.MaxLength = 25
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(376, 20)
        Me.txtType.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 155)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Service"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(69, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 24)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Copy Password Information"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 28)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 45
        Me.PictureBox1.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnExit.BackgroundImage = CType(resources.GetObject("btnExit.BackgroundImage"), System.Drawing.Image)
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnExit.Location = New System.Drawing.Point(469, 376)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(46, 37)
        Me.btnExit.TabIndex = 47
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'txtLogin
        '
        Me.txtLogin.Enabled = False
        Me.txtLogin.Location = New System.Drawing.Point(101, 194)
        Me.txtLogin.MaxLength = 25
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(376, 20)
        Me.txtLogin.TabIndex = 48
        Me.txtLogin.UseSystemPasswordChar = True
        '
        'txtPassword
        '
        Me.txtPassword.Enabled = False
        Me.txtPassword.Location = New System.Drawing.Point(101, 244)
        Me.txtPassword.MaxLength = 25
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(376, 20)
        Me.txtPassword.TabIndex = 49
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'btnCopyWebsite
        '
        Me.btnCopyWebsite.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btnCopyWebsite.BackgroundImage = CType(resources.GetObject("btnCopyWebsite.BackgroundImage"), System.Drawing.Image)
        Me.btnCopyWebsite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCopyWebsite.Location = New System.Drawing.Point(483, 302)
        Me.btnCopyWebsite.Name = "btnCopyWebsite"
        Me.btnCopyWebsite.Size = New System.Drawing.Size(32, 30)
        Me.btnCopyWebsite.TabIndex = 50
        Me.btnCopyWebsite.UseVisualStyleBackColor = False
        '
        'frmView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(529, 417)
        Me.Controls.Add(Me.btnCopyWebsite)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtLogin)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCopyLogin)
        Me.Controls.Add(Me.btnCopyPass)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.Website)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblDateOfNote)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Copy Password"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDateOfNote As System.Windows.Forms.Label
    Friend WithEvents btnCopyLogin As System.Windows.Forms.Button
    Friend WithEvents btnCopyPass As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Website As System.Windows.Forms.Label
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents txtLogin As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnCopyWebsite As System.Windows.Forms.Button
End Class
