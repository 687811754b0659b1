<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolEditSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReactivateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolCopyLogin = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolCopyPassword = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolCopyWebsite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtInfo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewAccountRegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutAllSafePassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.TypeOfNote = New System.Windows.Forms.ColumnHeader()
        Me.Login = New System.Windows.Forms.ColumnHeader()
        Me.pass = New System.Windows.Forms.ColumnHeader()
        Me.WebSite = New System.Windows.Forms.ColumnHeader()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tstStatus = New System.Windows.Forms.ToolStripSplitButton()
        Me.AccountInformationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.tabWelcome = New System.Windows.Forms.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tabEdit = New System.Windows.Forms.TabPage()
        Me.txtEditSite = New System.Windows.Forms.TextBox()
        Me.txtEditPassword = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtEditLogin = New System.Windows.Forms.TextBox()
        Me.rdbYes = New System.Windows.Forms.RadioButton()
        Me.rdbNo = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblDateOfNote = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtEditService = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tabInformation2 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.txtWebSite = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtLogin = New System.Windows.Forms.TextBox()
        Me.txtService = New System.Windows.Forms.TextBox()
        Me.lblLogin = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblWebSite = New System.Windows.Forms.Label()
        Me.lblService = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.tabWelcome.SuspendLayout()
        Me.tabMain.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEdit.SuspendLayout()
        Me.tabInformation2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripMenuItem, Me.ToolStripMenuItem4, Me.AddToolStripMenuItem, Me.ToolStripMenuItem6, Me.RemoveToolStripMenuItem, Me.ToolStripMenuItem10, Me.ChangeToolStripMenuItem, Me.toolEditSave, Me.ToolStripMenuItem8, Me.ReactivateToolStripMenuItem, Me.ToolStripMenuItem1, Me.ViewToolStripMenuItem, Me.toolCopyLogin, Me.toolCopyPassword, Me.toolCopyWebsite, Me.ToolStripMenuItem2, Me.ToolStripMenuItem5, Me.HelpToolStripMenuItem, Me.ToolStripMenuItem7, Me.LogOutToolStripMenuItem, Me.txtInfo})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 28)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(1459, 49)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1})
        Me.LoginToolStripMenuItem.Image = CType(resources.GetObject("LoginToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        Me.LoginToolStripMenuItem.Size = New System.Drawing.Size(32, 45)
        Me.LoginToolStripMenuItem.ToolTipText = "Login"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(63, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem4.Enabled = False
        Me.ToolStripMenuItem4.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(25, 45)
        Me.ToolStripMenuItem4.Text = "|"
        '
        'AddToolStripMenuItem
        '
        Me.AddToolStripMenuItem.Enabled = False
        Me.AddToolStripMenuItem.Image = CType(resources.GetObject("AddToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddToolStripMenuItem.Name = "AddToolStripMenuItem"
        Me.AddToolStripMenuItem.Size = New System.Drawing.Size(32, 45)
        Me.AddToolStripMenuItem.ToolTipText = "Add Password Information"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Enabled = False
        Me.ToolStripMenuItem6.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(25, 45)
        Me.ToolStripMenuItem6.Text = "|"
        '
        'RemoveToolStripMenuItem
        '
        Me.RemoveToolStripMenuItem.Enabled = False
        Me.RemoveToolStripMenuItem.Image = CType(resources.GetObject("RemoveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveToolStripMenuItem.Name = "RemoveToolStripMenuItem"
        Me.RemoveToolStripMenuItem.Size = New System.Drawing.Size(32, 45)
        Me.RemoveToolStripMenuItem.ToolTipText = "Delete Password Information"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Enabled = False
        Me.ToolStripMenuItem10.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(25, 45)
        Me.ToolStripMenuItem10.Text = "|"
        '
        'ChangeToolStripMenuItem
        '
        Me.ChangeToolStripMenuItem.Enabled = False
        Me.ChangeToolStripMenuItem.Image = CType(resources.GetObject("ChangeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ChangeToolStripMenuItem.Name = "ChangeToolStripMenuItem"
        Me.ChangeToolStripMenuItem.Size = New System.Drawing.Size(32, 45)
        Me.ChangeToolStripMenuItem.ToolTipText = "Change Password Information"
        '
        'toolEditSave
        '
        Me.toolEditSave.Enabled = False
        Me.toolEditSave.Image = CType(resources.GetObject("toolEditSave.Image"), System.Drawing.Image)
        Me.toolEditSave.Name = "toolEditSave"
        Me.toolEditSave.Size = New System.Drawing.Size(32, 45)
        Me.toolEditSave.ToolTipText = "Save Password Information"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Enabled = False
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(25, 45)
        Me.ToolStripMenuItem8.Text = "|"
        '
        'ReactivateToolStripMenuItem
        '
        Me.ReactivateToolStripMenuItem.Enabled = False
        Me.ReactivateToolStripMenuItem.Image = CType(resources.GetObject("ReactivateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ReactivateToolStripMenuItem.Name = "ReactivateToolStripMenuItem"
        Me.ReactivateToolStripMenuItem.Size = New System.Drawing.Size(32, 45)
        Me.ReactivateToolStripMenuItem.ToolTipText = "Re-Activate"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Enabled = False
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(25, 45)
        Me.ToolStripMenuItem1.Text = "|"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.Enabled = False
        Me.ViewToolStripMenuItem.Image = CType(resources.GetObject("ViewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(32, 45)
        Me.ViewToolStripMenuItem.ToolTipText = "Copy Password Information"
        '
        'toolCopyLogin
        '
        Me.toolCopyLogin.Image = CType(resources.GetObject("toolCopyLogin.Image"), System.Drawing.Image)
        Me.toolCopyLogin.Name = "toolCopyLogin"
        Me.toolCopyLogin.Size = New System.Drawing.Size(32, 45)
        Me.toolCopyLogin.ToolTipText = "Copy Login Information"
        '
        'toolCopyPassword
        '
        Me.toolCopyPassword.Image = CType(resources.GetObject("toolCopyPassword.Image"), System.Drawing.Image)
        Me.toolCopyPassword.Name = "toolCopyPassword"
        Me.toolCopyPassword.Size = New System.Drawing.Size(32, 45)
        Me.toolCopyPassword.ToolTipText = "Copy Password Information"
        '
        'toolCopyWebsite
        '
        Me.toolCopyWebsite.Image = CType(resources.GetObject("toolCopyWebsite.Image"), System.Drawing.Image)
        Me.toolCopyWebsite.Name = "toolCopyWebsite"
        Me.toolCopyWebsite.Size = New System.Drawing.Size(32, 45)
        Me.toolCopyWebsite.ToolTipText = "Copy Website Information"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Enabled = False
        Me.ToolStripMenuItem2.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(25, 45)
        Me.ToolStripMenuItem2.Text = "|"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Enabled = False
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(32, 45)
        Me.ToolStripMenuItem5.ToolTipText = "Search"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Enabled = False
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(32, 45)
        Me.HelpToolStripMenuItem.ToolTipText = "Help"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Enabled = False
        Me.ToolStripMenuItem7.ForeColor = System.Drawing.SystemColors.InactiveCaption
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(25, 45)
        Me.ToolStripMenuItem7.Text = "|"
        '
        'LogOutToolStripMenuItem
        '
        Me.LogOutToolStripMenuItem.Enabled = False
        Me.LogOutToolStripMenuItem.Image = CType(resources.GetObject("LogOutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LogOutToolStripMenuItem.Name = "LogOutToolStripMenuItem"
        Me.LogOutToolStripMenuItem.Size = New System.Drawing.Size(32, 45)
        Me.LogOutToolStripMenuItem.ToolTipText = "Log Out"
        '
        'txtInfo
        '
        Me.txtInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtInfo.CheckOnClick = True
        Me.txtInfo.Enabled = False
        Me.txtInfo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(62, 45)
        Me.txtInfo.Text = "Info"
        Me.txtInfo.Visible = False
        '
        'MenuStrip2
        '
        Me.MenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.ToolsToolStripMenuItem, Me.ToolStripMenuItem3, Me.HelpToolStripMenuItem1})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip2.Size = New System.Drawing.Size(1459, 28)
        Me.MenuStrip2.TabIndex = 2
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem1.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(108, 26)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToolStripMenuItem, Me.ImportToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(56, 24)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Enabled = False
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(129, 26)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Enabled = False
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(129, 26)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewAccountRegistrationToolStripMenuItem, Me.AccountInformationToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(75, 24)
        Me.ToolStripMenuItem3.Text = "Account"
        '
        'NewAccountRegistrationToolStripMenuItem
        '
        Me.NewAccountRegistrationToolStripMenuItem.Name = "NewAccountRegistrationToolStripMenuItem"
        Me.NewAccountRegistrationToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.NewAccountRegistrationToolStripMenuItem.Text = "New Account - Registration"
        '
        'AccountInformationToolStripMenuItem
        '
        Me.AccountInformationToolStripMenuItem.Name = "AccountInformationToolStripMenuItem"
        Me.AccountInformationToolStripMenuItem.Size = New System.Drawing.Size(266, 26)
        Me.AccountInformationToolStripMenuItem.Text = "Account Information"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutAllSafePassToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem})
        Me.HelpToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutAllSafePassToolStripMenuItem
        '
        Me.AboutAllSafePassToolStripMenuItem.Image = CType(resources.GetObject("AboutAllSafePassToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutAllSafePassToolStripMenuItem.Name = "AboutAllSafePassToolStripMenuItem"
        Me.AboutAllSafePassToolStripMenuItem.Size = New System.Drawing.Size(207, 26)
        Me.AboutAllSafePassToolStripMenuItem.Text = "About AllSafePass"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Image = CType(resources.GetObject("CheckForUpdatesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(207, 26)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check For Updates"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ListView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage2.Size = New System.Drawing.Size(205, 505)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Active"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.TypeOfNote, Me.Login, Me.pass, Me.WebSite})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Enabled = False
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(4, 4)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(197, 497)
        Me.ListView1.TabIndex = 1
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'TypeOfNote
        '
        Me.TypeOfNote.Text = "Service"
        Me.TypeOfNote.Width = 150
        '
        'Login
        '
        Me.Login.Text = "Login"
        Me.Login.Width = 100
        '
        'pass
        '
        Me.pass.Text = "Password"
        Me.pass.Width = 100
        '
        'WebSite
        '
        Me.WebSite.Text = "WebSite"
        Me.WebSite.Width = 380
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 79)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(213, 534)
        Me.TabControl1.TabIndex = 3
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tstStatus, Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 617)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(19, 0, 1, 0)
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StatusStrip1.Size = New System.Drawing.Size(1459, 28)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tstStatus
        '
        Me.tstStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tstStatus.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountInformationToolStripMenuItem1})
        Me.tstStatus.Enabled = False
        Me.tstStatus.Image = CType(resources.GetObject("tstStatus.Image"), System.Drawing.Image)
        Me.tstStatus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tstStatus.Name = "tstStatus"
        Me.tstStatus.Size = New System.Drawing.Size(39, 26)
        Me.tstStatus.Text = "ToolStripSplitButton1"
        '
        'AccountInformationToolStripMenuItem1
        '
        Me.AccountInformationToolStripMenuItem1.Name = "AccountInformationToolStripMenuItem1"
        Me.AccountInformationToolStripMenuItem1.Size = New System.Drawing.Size(220, 26)
        Me.AccountInformationToolStripMenuItem1.Text = "Account Information"
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(149, 23)
        Me.lblStatus.Text = "Please Login First"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Location = New System.Drawing.Point(1243, 82)
        Me.TabControl2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(213, 534)
        Me.TabControl2.TabIndex = 5
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ListView2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage3.Size = New System.Drawing.Size(205, 505)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Deactivated"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ListView2
        '
        Me.ListView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Enabled = False
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.Location = New System.Drawing.Point(4, 4)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(197, 497)
        Me.ListView2.TabIndex = 2
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Service"
        Me.ColumnHeader5.Width = 150
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Login"
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Password"
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "WebSite"
        Me.ColumnHeader8.Width = 380
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.DisplayIndex = 0
        Me.ColumnHeader1.Text = "Service"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.DisplayIndex = 1
        Me.ColumnHeader2.Text = "Login"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.DisplayIndex = 2
        Me.ColumnHeader3.Text = "Password"
        Me.ColumnHeader3.Width = 100
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.DisplayIndex = 3
        Me.ColumnHeader4.Text = "WebSite"
        Me.ColumnHeader4.Width = 380
        '
        'tabWelcome
        '
        Me.tabWelcome.Controls.Add(Me.tabMain)
        Me.tabWelcome.Controls.Add(Me.tabEdit)
        Me.tabWelcome.Location = New System.Drawing.Point(217, 345)
        Me.tabWelcome.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabWelcome.Name = "tabWelcome"
        Me.tabWelcome.SelectedIndex = 0
        Me.tabWelcome.Size = New System.Drawing.Size(1019, 268)
        Me.tabWelcome.TabIndex = 6
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.Label2)
        Me.tabMain.Controls.Add(Me.PictureBox1)
        Me.tabMain.Location = New System.Drawing.Point(4, 25)
        Me.tabMain.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabMain.Size = New System.Drawing.Size(1011, 239)
        Me.tabMain.TabIndex = 1
        Me.tabMain.Text = "Welcome AllPassSafe"
        Me.tabMain.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 71)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 17)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Version 1.0.0.1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 7)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 75
        Me.PictureBox1.TabStop = False
        '
        'tabEdit
        '
        Me.tabEdit.Controls.Add(Me.txtEditSite)
        Me.tabEdit.Controls.Add(Me.txtEditPassword)
        Me.tabEdit.Controls.Add(Me.Label9)
        Me.tabEdit.Controls.Add(Me.Label11)
        Me.tabEdit.Controls.Add(Me.Label8)
        Me.tabEdit.Controls.Add(Me.txtEditLogin)
        Me.tabEdit.Controls.Add(Me.rdbYes)
        Me.tabEdit.Controls.Add(Me.rdbNo)
        Me.tabEdit.Controls.Add(Me.Label5)
        Me.tabEdit.Controls.Add(Me.lblDateOfNote)
        Me.tabEdit.Controls.Add(Me.Label12)
        Me.tabEdit.Controls.Add(Me.txtEditService)
        Me.tabEdit.Controls.Add(Me.Label10)
        Me.tabEdit.Location = New System.Drawing.Point(4, 25)
        Me.tabEdit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabEdit.Name = "tabEdit"
        Me.tabEdit.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabEdit.Size = New System.Drawing.Size(1011, 239)
        Me.tabEdit.TabIndex = 2
        Me.tabEdit.Text = "Edit Information"
        Me.tabEdit.UseVisualStyleBackColor = True
        '
        'txtEditSite
        '
        Me.txtEditSite.Location = New System.Drawing.Point(685, 137)
        Me.txtEditSite.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtEditSite.MaxLength = 150
        Me.txtEditSite.Multiline = True
        Me.txtEditSite.Name = "txtEditSite"
        Me.txtEditSite.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEditSite.Size = New System.Drawing.Size(243, 78)
        Me.txtEditSite.TabIndex = 49
        '
        'txtEditPassword
        '
        Me.txtEditPassword.Location = New System.Drawing.Point(183, 182)
        Me.txtEditPassword.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtEditPassword.MaxLength = 25
        Me.txtEditPassword.Name = "txtEditPassword"
        Me.txtEditPassword.Size = New System.Drawing.Size(427, 22)
        Me.txtEditPassword.TabIndex = 55
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(631, 137)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 17)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Site:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 18)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 17)
        Me.Label11.TabIndex = 43
        Me.Label11.Text = "Deactivate Information:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 182)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 17)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Password:"
        '
        'txtEditLogin
        '
        Me.txtEditLogin.Location = New System.Drawing.Point(183, 137)
        Me.txtEditLogin.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtEditLogin.MaxLength = 25
        Me.txtEditLogin.Name = "txtEditLogin"
        Me.txtEditLogin.Size = New System.Drawing.Size(427, 22)
        Me.txtEditLogin.TabIndex = 54
        '
        'rdbYes
        '
        Me.rdbYes.AutoSize = True
        Me.rdbYes.Checked = True
        Me.rdbYes.Location = New System.Drawing.Point(183, 16)
        Me.rdbYes.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rdbYes.Name = "rdbYes"
        Me.rdbYes.Size = New System.Drawing.Size(53, 21)
        Me.rdbYes.TabIndex = 44
        Me.rdbYes.TabStop = True
        Me.rdbYes.Text = "Yes"
        Me.rdbYes.UseVisualStyleBackColor = True
        '
        'rdbNo
        '
        Me.rdbNo.AutoSize = True
        Me.rdbNo.Location = New System.Drawing.Point(273, 16)
        Me.rdbNo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rdbNo.Name = "rdbNo"
        Me.rdbNo.Size = New System.Drawing.Size(47, 21)
        Me.rdbNo.TabIndex = 45
        Me.rdbNo.Text = "No"
        Me.rdbNo.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 137)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 17)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Login:"
        '
        'lblDateOfNote
        '
        Me.lblDateOfNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblDateOfNote.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDateOfNote.Location = New System.Drawing.Point(183, 53)
        Me.lblDateOfNote.Name = "lblDateOfNote"
        Me.lblDateOfNote.Size = New System.Drawing.Size(428, 26)
        Me.lblDateOfNote.TabIndex = 41
        Me.lblDateOfNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 54)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 17)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Date of Note:"
        '
        'txtEditService
        '
        Me.txtEditService.Location = New System.Drawing.Point(183, 94)
        Me.txtEditService.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtEditService.MaxLength = 25
        Me.txtEditService.Name = "txtEditService"
        Me.txtEditService.Size = New System.Drawing.Size(427, 22)
        Me.txtEditService.TabIndex = 47
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 94)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 17)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "Service"
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "AllSafePass"
        '
        'tabInformation2
        '
        Me.tabInformation2.Controls.Add(Me.TabPage1)
        Me.tabInformation2.Controls.Add(Me.TabPage4)
        Me.tabInformation2.Enabled = False
        Me.tabInformation2.Location = New System.Drawing.Point(217, 79)
        Me.tabInformation2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tabInformation2.Name = "tabInformation2"
        Me.tabInformation2.SelectedIndex = 0
        Me.tabInformation2.Size = New System.Drawing.Size(1013, 258)
        Me.tabInformation2.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage1.Size = New System.Drawing.Size(1005, 229)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Welcome AllPassSafe"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 71)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 17)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Version 1.0.0.1"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(8, 7)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 75
        Me.PictureBox3.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label13)
        Me.TabPage4.Controls.Add(Me.PictureBox2)
        Me.TabPage4.Controls.Add(Me.txtWebSite)
        Me.TabPage4.Controls.Add(Me.txtPassword)
        Me.TabPage4.Controls.Add(Me.txtLogin)
        Me.TabPage4.Controls.Add(Me.txtService)
        Me.TabPage4.Controls.Add(Me.lblLogin)
        Me.TabPage4.Controls.Add(Me.lblPassword)
        Me.TabPage4.Controls.Add(Me.lblWebSite)
        Me.TabPage4.Controls.Add(Me.lblService)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TabPage4.Size = New System.Drawing.Size(1005, 229)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Information"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(872, 70)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(119, 17)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "Version 1.0.0.1"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(932, 7)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 72
        Me.PictureBox2.TabStop = False
        '
        'txtWebSite
        '
        Me.txtWebSite.BackColor = System.Drawing.SystemColors.Info
        Me.txtWebSite.Enabled = False
        Me.txtWebSite.Location = New System.Drawing.Point(116, 171)
        Me.txtWebSite.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtWebSite.Name = "txtWebSite"
        Me.txtWebSite.Size = New System.Drawing.Size(855, 22)
        Me.txtWebSite.TabIndex = 71
        '
        'txtPassword
        '
        Me.txtPassword.BackColor = System.Drawing.SystemColors.Info
        Me.txtPassword.Enabled = False
        Me.txtPassword.Location = New System.Drawing.Point(116, 117)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(448, 22)
        Me.txtPassword.TabIndex = 70
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'txtLogin
        '
        Me.txtLogin.AccessibleRole = System.Windows.Forms.AccessibleRole.SplitButton
        Me.txtLogin.BackColor = System.Drawing.SystemColors.Info
        Me.txtLogin.Enabled = False
        Me.txtLogin.Location = New System.Drawing.Point(116, 71)
        Me.txtLogin.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(448, 22)
        Me.txtLogin.TabIndex = 69
        Me.txtLogin.UseSystemPasswordChar = True
        '
        'txtService
        '
        Me.txtService.BackColor = System.Drawing.SystemColors.Info
        Me.txtService.Enabled = False
        Me.txtService.Location = New System.Drawing.Point(116, 26)
        Me.txtService.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtService.Name = "txtService"
        Me.txtService.Size = New System.Drawing.Size(448, 22)
        Me.txtService.TabIndex = 68
        '
        'lblLogin
        '
        Me.lblLogin.AutoSize = True
        Me.lblLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogin.Location = New System.Drawing.Point(21, 75)
        Me.lblLogin.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(53, 17)
        Me.lblLogin.TabIndex = 58
        Me.lblLogin.Text = "Login:"
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(21, 126)
        Me.lblPassword.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(82, 17)
        Me.lblPassword.TabIndex = 57
        Me.lblPassword.Text = "Password:"
        '
        'lblWebSite
        '
        Me.lblWebSite.AutoSize = True
        Me.lblWebSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebSite.Location = New System.Drawing.Point(21, 171)
        Me.lblWebSite.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWebSite.Name = "lblWebSite"
        Me.lblWebSite.Size = New System.Drawing.Size(68, 17)
        Me.lblWebSite.TabIndex = 55
        Me.lblWebSite.Text = "WebSite"
        '
        'lblService
        '
        Me.lblService.AutoSize = True
        Me.lblService.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblService.Location = New System.Drawing.Point(21, 34)
        Me.lblService.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblService.Name = "lblService"
        Me.lblService.Size = New System.Drawing.Size(62, 17)
        Me.lblService.TabIndex = 53
        Me.lblService.Text = "Service"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(1459, 645)
        Me.Controls.Add(Me.tabInformation2)
        Me.Controls.Add(Me.tabWelcome)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AllSafePass"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.tabWelcome.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.tabMain.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabEdit.ResumeLayout(False)
        Me.tabEdit.PerformLayout()
        Me.tabInformation2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents LoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolCopyWebsite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewAccountRegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents TypeOfNote As System.Windows.Forms.ColumnHeader
    Friend WithEvents Login As System.Windows.Forms.ColumnHeader
    Friend WithEvents pass As System.Windows.Forms.ColumnHeader
    Friend WithEvents WebSite As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents RemoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tstStatus As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents AccountInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccountInformationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutAllSafePassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tabWelcome As System.Windows.Forms.TabControl
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents toolCopyLogin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolCopyPassword As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents tabEdit As System.Windows.Forms.TabPage
    Friend WithEvents txtEditSite As System.Windows.Forms.TextBox
    Friend WithEvents txtEditPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtEditLogin As System.Windows.Forms.TextBox
    Friend WithEvents rdbYes As System.Windows.Forms.RadioButton
    Friend WithEvents rdbNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblDateOfNote As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtEditService As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolEditSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabInformation2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents txtWebSite As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtLogin As System.Windows.Forms.TextBox
    Friend WithEvents lblLogin As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblWebSite As System.Windows.Forms.Label
    Friend WithEvents lblService As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtService As System.Windows.Forms.TextBox
End Class
