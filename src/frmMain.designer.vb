<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.mns = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlSettings = New System.Windows.Forms.Panel()
        Me.rad0 = New System.Windows.Forms.RadioButton()
        Me.rad3 = New System.Windows.Forms.RadioButton()
        Me.rad2 = New System.Windows.Forms.RadioButton()
        Me.rad1 = New System.Windows.Forms.RadioButton()
        Me.pnl1 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtFinTitle = New System.Windows.Forms.TextBox()
        Me.txtFinBody = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtInstallSub = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtInstall = New System.Windows.Forms.TextBox()
        Me.grpStart = New System.Windows.Forms.GroupBox()
        Me.txtStartSub = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtStartTitle = New System.Windows.Forms.TextBox()
        Me.txtStartBody = New System.Windows.Forms.TextBox()
        Me.grpAdd = New System.Windows.Forms.GroupBox()
        Me.txtAddSub = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtAddTitle = New System.Windows.Forms.TextBox()
        Me.txtAddBody = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnApp = New System.Windows.Forms.Button()
        Me.txtApp = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAppSub = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtAppTitle = New System.Windows.Forms.TextBox()
        Me.txtAppBody = New System.Windows.Forms.TextBox()
        Me.grpLicence = New System.Windows.Forms.GroupBox()
        Me.txtLicenceSub = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtLicenceTitle = New System.Windows.Forms.TextBox()
        Me.txtLicenceBody = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnSide = New System.Windows.Forms.Button()
        Me.txtSide = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtWelcomeTitle = New System.Windows.Forms.TextBox()
        Me.txtWelcomeBody = New System.Windows.Forms.TextBox()
        Me.pnl2 = New System.Windows.Forms.Panel()
        Me.pnlLicence = New System.Windows.Forms.Panel()
        Me.cmbFont = New System.Windows.Forms.ComboBox()
        Me.rtf = New System.Windows.Forms.RichTextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.chkItalic = New System.Windows.Forms.CheckBox()
        Me.btnOpen = New System.Windows.Forms.Button()
        Me.chkUnderline = New System.Windows.Forms.CheckBox()
        Me.chkBold = New System.Windows.Forms.CheckBox()
        Me.cmbSize = New System.Windows.Forms.ComboBox()
        Me.chkLicence = New System.Windows.Forms.CheckBox()
        Me.pnl3 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.chkCompDone = New System.Windows.Forms.CheckBox()
        Me.prog = New System.Windows.Forms.ProgressBar()
        Me.btnOutput = New System.Windows.Forms.Button()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.picUninstall = New System.Windows.Forms.PictureBox()
        Me.btnUninstall = New System.Windows.Forms.Button()
        Me.txtUninstall = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.picIcon = New System.Windows.Forms.PictureBox()
        Me.btnSetIcon = New System.Windows.Forms.Button()
        Me.txtIcon = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnCompile = New System.Windows.Forms.Button()
        Me.pnl0 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dgvAssoc = New System.Windows.Forms.DataGridView()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.btnRemoveAssoc = New System.Windows.Forms.Button()
        Me.btnAddAssoc = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbPlatform = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnRemoveFolder = New System.Windows.Forms.Button()
        Me.trvFolders = New System.Windows.Forms.TreeView()
        Me.iml = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAddFolder = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtStart = New System.Windows.Forms.TextBox()
        Me.txtAD = New System.Windows.Forms.TextBox()
        Me.txtPF = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtVersion4 = New System.Windows.Forms.TextBox()
        Me.txtVersion3 = New System.Windows.Forms.TextBox()
        Me.txtVersion2 = New System.Windows.Forms.TextBox()
        Me.txtVersion1 = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkUninstall = New System.Windows.Forms.CheckBox()
        Me.dgvFiles = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.btnRemoveFile = New System.Windows.Forms.Button()
        Me.btnAddFile = New System.Windows.Forms.Button()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.sfd = New System.Windows.Forms.SaveFileDialog()
        Me.vscrll = New System.Windows.Forms.VScrollBar()
        Me.mns.SuspendLayout()
        Me.pnlSettings.SuspendLayout()
        Me.pnl1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.grpStart.SuspendLayout()
        Me.grpAdd.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.grpLicence.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnl2.SuspendLayout()
        Me.pnlLicence.SuspendLayout()
        Me.pnl3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.picUninstall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl0.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvAssoc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.dgvFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'mns
        Me.mns.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.mns.Location = New System.Drawing.Point(0, 0)
        Me.mns.Name = "mns"
        Me.mns.Size = New System.Drawing.Size(772, 24)
        Me.mns.TabIndex = 1
        Me.mns.Text = "MenuStrip1"
        'FileToolStripMenuItem
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmNew, Me.tsmOpen, Me.tsmSave, Me.tsmSaveAs, Me.ToolStripMenuItem2, Me.tsmExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        'tsmNew
        Me.tsmNew.Name = "tsmNew"
        Me.tsmNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.tsmNew.Size = New System.Drawing.Size(146, 22)
        Me.tsmNew.Text = "&New"
        'tsmOpen
        Me.tsmOpen.Name = "tsmOpen"
        Me.tsmOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.tsmOpen.Size = New System.Drawing.Size(146, 22)
        Me.tsmOpen.Text = "&Open"
        'tsmSave
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.tsmSave.Size = New System.Drawing.Size(146, 22)
        Me.tsmSave.Text = "&Save"
        'tsmSaveAs
        Me.tsmSaveAs.Name = "tsmSaveAs"
        Me.tsmSaveAs.Size = New System.Drawing.Size(146, 22)
        Me.tsmSaveAs.Text = "Save &as"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(143, 6)
        'tsmExit
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Size = New System.Drawing.Size(146, 22)
        Me.tsmExit.Text = "E&xit"
        'HelpToolStripMenuItem
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAbout})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        'tsmAbout
        Me.tsmAbout.Name = "tsmAbout"
        Me.tsmAbout.Size = New System.Drawing.Size(107, 22)
        Me.tsmAbout.Text = "&About"
        'pnlSettings
        Me.pnlSettings.Controls.Add(Me.rad0)
        Me.pnlSettings.Controls.Add(Me.rad3)
        Me.pnlSettings.Controls.Add(Me.rad2)
        Me.pnlSettings.Controls.Add(Me.rad1)
        Me.pnlSettings.Controls.Add(Me.pnl0)
        Me.pnlSettings.Controls.Add(Me.pnl1)
        Me.pnlSettings.Controls.Add(Me.pnl2)
        Me.pnlSettings.Controls.Add(Me.pnl3)
        Me.pnlSettings.Location = New System.Drawing.Point(0, 24)
        Me.pnlSettings.Name = "pnlSettings"
        Me.pnlSettings.Size = New System.Drawing.Size(423, 995)
        Me.pnlSettings.TabIndex = 2
        'rad0
        Me.rad0.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad0.Checked = True
        Me.rad0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad0.Location = New System.Drawing.Point(0, 0)
        Me.rad0.Name = "rad0"
        Me.rad0.Size = New System.Drawing.Size(423, 24)
        Me.rad0.TabIndex = 22
        Me.rad0.TabStop = True
        Me.rad0.Tag = "1"
        Me.rad0.Text = "General"
        Me.rad0.UseVisualStyleBackColor = True
        'rad3
        Me.rad3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad3.Location = New System.Drawing.Point(0, 72)
        Me.rad3.Name = "rad3"
        Me.rad3.Size = New System.Drawing.Size(423, 24)
        Me.rad3.TabIndex = 6
        Me.rad3.TabStop = True
        Me.rad3.Tag = "2"
        Me.rad3.Text = "Compile"
        Me.rad3.UseVisualStyleBackColor = True
        'rad2
        Me.rad2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad2.Location = New System.Drawing.Point(0, 48)
        Me.rad2.Name = "rad2"
        Me.rad2.Size = New System.Drawing.Size(423, 24)
        Me.rad2.TabIndex = 4
        Me.rad2.TabStop = True
        Me.rad2.Tag = "2"
        Me.rad2.Text = "Licence Agreement"
        Me.rad2.UseVisualStyleBackColor = True
        'rad1
        Me.rad1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rad1.Location = New System.Drawing.Point(0, 24)
        Me.rad1.Name = "rad1"
        Me.rad1.Size = New System.Drawing.Size(423, 24)
        Me.rad1.TabIndex = 2
        Me.rad1.TabStop = True
        Me.rad1.Tag = "2"
        Me.rad1.Text = "Design"
        Me.rad1.UseVisualStyleBackColor = True
        'pnl1
        Me.pnl1.Controls.Add(Me.GroupBox6)
        Me.pnl1.Controls.Add(Me.GroupBox5)
        Me.pnl1.Controls.Add(Me.grpStart)
        Me.pnl1.Controls.Add(Me.grpAdd)
        Me.pnl1.Controls.Add(Me.GroupBox4)
        Me.pnl1.Controls.Add(Me.grpLicence)
        Me.pnl1.Controls.Add(Me.GroupBox2)
        Me.pnl1.Location = New System.Drawing.Point(0, 50)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(423, 937)
        Me.pnl1.TabIndex = 3
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.txtFinTitle)
        Me.GroupBox6.Controls.Add(Me.txtFinBody)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(8, 822)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(405, 106)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Complete"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 46)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 13)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "Body:"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(30, 13)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "Title:"
        'txtFinTitle
        Me.txtFinTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinTitle.Location = New System.Drawing.Point(85, 19)
        Me.txtFinTitle.Name = "txtFinTitle"
        Me.txtFinTitle.Size = New System.Drawing.Size(311, 20)
        Me.txtFinTitle.TabIndex = 0
        Me.txtFinTitle.Text = "Completing the <APPNAME> Setup Wizard"
        'txtFinBody
        Me.txtFinBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFinBody.Location = New System.Drawing.Point(9, 62)
        Me.txtFinBody.Multiline = True
        Me.txtFinBody.Name = "txtFinBody"
        Me.txtFinBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFinBody.Size = New System.Drawing.Size(387, 35)
        Me.txtFinBody.TabIndex = 1
        Me.txtFinBody.Text = "<APPNAME> Setup has finished installing <APPNAME> on your computer. Click Finish" & _
            " to exit Setup."
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.txtInstallSub)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.txtInstall)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 741)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(405, 75)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Installating"
        'txtInstallSub
        Me.txtInstallSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstallSub.Location = New System.Drawing.Point(64, 46)
        Me.txtInstallSub.Name = "txtInstallSub"
        Me.txtInstallSub.Size = New System.Drawing.Size(332, 20)
        Me.txtInstallSub.TabIndex = 1
        Me.txtInstallSub.Text = "Please wait while <APPNAME> Setup installs <APPNAME> on your computer."
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 13)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "Sub-title:"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(6, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 13)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "Title:"
        'txtInstall
        Me.txtInstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstall.Location = New System.Drawing.Point(64, 19)
        Me.txtInstall.Name = "txtInstall"
        Me.txtInstall.Size = New System.Drawing.Size(332, 20)
        Me.txtInstall.TabIndex = 0
        Me.txtInstall.Text = "Installing"
        'grpStart
        Me.grpStart.Controls.Add(Me.txtStartSub)
        Me.grpStart.Controls.Add(Me.Label25)
        Me.grpStart.Controls.Add(Me.Label26)
        Me.grpStart.Controls.Add(Me.Label27)
        Me.grpStart.Controls.Add(Me.txtStartTitle)
        Me.grpStart.Controls.Add(Me.txtStartBody)
        Me.grpStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpStart.Location = New System.Drawing.Point(10, 599)
        Me.grpStart.Name = "grpStart"
        Me.grpStart.Size = New System.Drawing.Size(403, 136)
        Me.grpStart.TabIndex = 4
        Me.grpStart.TabStop = False
        Me.grpStart.Text = "Start Menu Folder"
        'txtStartSub
        Me.txtStartSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartSub.Location = New System.Drawing.Point(62, 46)
        Me.txtStartSub.Name = "txtStartSub"
        Me.txtStartSub.Size = New System.Drawing.Size(332, 20)
        Me.txtStartSub.TabIndex = 1
        Me.txtStartSub.Text = "Where should <APPNAME> Setup place shortcuts to <APPNAME>?"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(48, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Sub-title:"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(8, 76)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "Body:"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(6, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 13)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "Title:"
        'txtStartTitle
        Me.txtStartTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartTitle.Location = New System.Drawing.Point(62, 19)
        Me.txtStartTitle.Name = "txtStartTitle"
        Me.txtStartTitle.Size = New System.Drawing.Size(332, 20)
        Me.txtStartTitle.TabIndex = 0
        Me.txtStartTitle.Text = "Select Start Menu Folder"
        'txtStartBody
        Me.txtStartBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartBody.Location = New System.Drawing.Point(9, 92)
        Me.txtStartBody.Multiline = True
        Me.txtStartBody.Name = "txtStartBody"
        Me.txtStartBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStartBody.Size = New System.Drawing.Size(385, 35)
        Me.txtStartBody.TabIndex = 2
        Me.txtStartBody.Text = "<APPNAME> Setup will create a shortcut to <APPNAME> in the following Start Menu " & _
            "Folder."
        'grpAdd
        Me.grpAdd.Controls.Add(Me.txtAddSub)
        Me.grpAdd.Controls.Add(Me.Label22)
        Me.grpAdd.Controls.Add(Me.Label23)
        Me.grpAdd.Controls.Add(Me.Label24)
        Me.grpAdd.Controls.Add(Me.txtAddTitle)
        Me.grpAdd.Controls.Add(Me.txtAddBody)
        Me.grpAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAdd.Location = New System.Drawing.Point(10, 457)
        Me.grpAdd.Name = "grpAdd"
        Me.grpAdd.Size = New System.Drawing.Size(403, 136)
        Me.grpAdd.TabIndex = 3
        Me.grpAdd.TabStop = False
        Me.grpAdd.Text = "Additional Tasks"
        'txtAddSub
        Me.txtAddSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddSub.Location = New System.Drawing.Point(62, 46)
        Me.txtAddSub.Name = "txtAddSub"
        Me.txtAddSub.Size = New System.Drawing.Size(332, 20)
        Me.txtAddSub.TabIndex = 1
        Me.txtAddSub.Text = "Which additional tasks should be performed?"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 49)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 13)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "Sub-title:"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 76)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 13)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "Body:"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 13)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "Title:"
        'txtAddTitle
        Me.txtAddTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTitle.Location = New System.Drawing.Point(62, 19)
        Me.txtAddTitle.Name = "txtAddTitle"
        Me.txtAddTitle.Size = New System.Drawing.Size(332, 20)
        Me.txtAddTitle.TabIndex = 0
        Me.txtAddTitle.Text = "Select Additional Tasks"
        'txtAddBody
        Me.txtAddBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBody.Location = New System.Drawing.Point(9, 92)
        Me.txtAddBody.Multiline = True
        Me.txtAddBody.Name = "txtAddBody"
        Me.txtAddBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddBody.Size = New System.Drawing.Size(385, 35)
        Me.txtAddBody.TabIndex = 2
        Me.txtAddBody.Text = "Select the additional tasks you would like <APPNAME> Setup to perform while insta" & _
            "lling <APPNAME>, and then click Next."
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.btnApp)
        Me.GroupBox4.Controls.Add(Me.txtApp)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.txtAppSub)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.txtAppTitle)
        Me.GroupBox4.Controls.Add(Me.txtAppBody)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(10, 286)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(403, 165)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Application"
        'btnApp
        Me.btnApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnApp.Location = New System.Drawing.Point(330, 132)
        Me.btnApp.Name = "btnApp"
        Me.btnApp.Size = New System.Drawing.Size(64, 23)
        Me.btnApp.TabIndex = 4
        Me.btnApp.Text = "Browse..."
        Me.btnApp.UseVisualStyleBackColor = True
        'txtApp
        Me.txtApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtApp.Location = New System.Drawing.Point(107, 133)
        Me.txtApp.Name = "txtApp"
        Me.txtApp.Size = New System.Drawing.Size(217, 20)
        Me.txtApp.TabIndex = 3
        Me.txtApp.Text = "<DEFAULT>"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 13)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Application image:"
        'txtAppSub
        Me.txtAppSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppSub.Location = New System.Drawing.Point(62, 46)
        Me.txtAppSub.Name = "txtAppSub"
        Me.txtAppSub.Size = New System.Drawing.Size(332, 20)
        Me.txtAppSub.TabIndex = 1
        Me.txtAppSub.Text = "Please choose the directory for the installation."
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(8, 49)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Sub-title:"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 76)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Body:"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Title:"
        'txtAppTitle
        Me.txtAppTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppTitle.Location = New System.Drawing.Point(62, 19)
        Me.txtAppTitle.Name = "txtAppTitle"
        Me.txtAppTitle.Size = New System.Drawing.Size(332, 20)
        Me.txtAppTitle.TabIndex = 0
        Me.txtAppTitle.Text = "Select Application Folder"
        'txtAppBody
        Me.txtAppBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAppBody.Location = New System.Drawing.Point(9, 92)
        Me.txtAppBody.Multiline = True
        Me.txtAppBody.Name = "txtAppBody"
        Me.txtAppBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAppBody.Size = New System.Drawing.Size(385, 35)
        Me.txtAppBody.TabIndex = 2
        Me.txtAppBody.Text = "To continue, click Next. If you would like to select a different folder, click Br" & _
            "owse."
        'grpLicence
        Me.grpLicence.Controls.Add(Me.txtLicenceSub)
        Me.grpLicence.Controls.Add(Me.Label16)
        Me.grpLicence.Controls.Add(Me.Label17)
        Me.grpLicence.Controls.Add(Me.Label18)
        Me.grpLicence.Controls.Add(Me.txtLicenceTitle)
        Me.grpLicence.Controls.Add(Me.txtLicenceBody)
        Me.grpLicence.Enabled = False
        Me.grpLicence.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpLicence.Location = New System.Drawing.Point(10, 143)
        Me.grpLicence.Name = "grpLicence"
        Me.grpLicence.Size = New System.Drawing.Size(403, 136)
        Me.grpLicence.TabIndex = 1
        Me.grpLicence.TabStop = False
        Me.grpLicence.Text = "Licence Agreement"
        'txtLicenceSub
        Me.txtLicenceSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicenceSub.Location = New System.Drawing.Point(62, 46)
        Me.txtLicenceSub.Name = "txtLicenceSub"
        Me.txtLicenceSub.Size = New System.Drawing.Size(332, 20)
        Me.txtLicenceSub.TabIndex = 1
        Me.txtLicenceSub.Text = "Read the following important information before continuing."
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 49)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Sub-title:"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 76)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Body:"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 22)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Title:"
        'txtLicenceTitle
        Me.txtLicenceTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicenceTitle.Location = New System.Drawing.Point(62, 19)
        Me.txtLicenceTitle.Name = "txtLicenceTitle"
        Me.txtLicenceTitle.Size = New System.Drawing.Size(332, 20)
        Me.txtLicenceTitle.TabIndex = 0
        Me.txtLicenceTitle.Text = "Licence Agreement"
        'txtLicenceBody
        Me.txtLicenceBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicenceBody.Location = New System.Drawing.Point(9, 92)
        Me.txtLicenceBody.Multiline = True
        Me.txtLicenceBody.Name = "txtLicenceBody"
        Me.txtLicenceBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLicenceBody.Size = New System.Drawing.Size(385, 35)
        Me.txtLicenceBody.TabIndex = 2
        Me.txtLicenceBody.Text = "Please read the following Licence Agreement. You must accept the terms of this ag" & _
            "reement before continuing with this installation."
        'GroupBox2
        Me.GroupBox2.Controls.Add(Me.btnSide)
        Me.GroupBox2.Controls.Add(Me.txtSide)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtWelcomeTitle)
        Me.GroupBox2.Controls.Add(Me.txtWelcomeBody)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(403, 132)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Welcome"
        'btnSide
        Me.btnSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSide.Location = New System.Drawing.Point(330, 103)
        Me.btnSide.Name = "btnSide"
        Me.btnSide.Size = New System.Drawing.Size(64, 23)
        Me.btnSide.TabIndex = 3
        Me.btnSide.Text = "Browse..."
        Me.btnSide.UseVisualStyleBackColor = True
        'txtSide
        Me.txtSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSide.Location = New System.Drawing.Point(73, 104)
        Me.txtSide.Name = "txtSide"
        Me.txtSide.Size = New System.Drawing.Size(251, 20)
        Me.txtSide.TabIndex = 2
        Me.txtSide.Text = "<DEFAULT>"
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Side panel:"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Body:"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Title:"
        'txtWelcomeTitle
        Me.txtWelcomeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWelcomeTitle.Location = New System.Drawing.Point(62, 19)
        Me.txtWelcomeTitle.Name = "txtWelcomeTitle"
        Me.txtWelcomeTitle.Size = New System.Drawing.Size(332, 20)
        Me.txtWelcomeTitle.TabIndex = 0
        Me.txtWelcomeTitle.Text = "Welcome to the <APPNAME> Setup Wizard"
        'txtWelcomeBody
        Me.txtWelcomeBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWelcomeBody.Location = New System.Drawing.Point(9, 62)
        Me.txtWelcomeBody.Multiline = True
        Me.txtWelcomeBody.Name = "txtWelcomeBody"
        Me.txtWelcomeBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtWelcomeBody.Size = New System.Drawing.Size(385, 35)
        Me.txtWelcomeBody.TabIndex = 1
        Me.txtWelcomeBody.Text = "This will install <APPNAME> <VERSION> on your computer. It is recommended that yo" & _
            "u close all other applications before continuing. Click Next to continue."
        'pnl2
        Me.pnl2.Controls.Add(Me.pnlLicence)
        Me.pnl2.Controls.Add(Me.chkLicence)
        Me.pnl2.Location = New System.Drawing.Point(0, 72)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(423, 454)
        Me.pnl2.TabIndex = 5
        'pnlLicence
        Me.pnlLicence.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlLicence.BackColor = System.Drawing.SystemColors.Control
        Me.pnlLicence.Controls.Add(Me.cmbFont)
        Me.pnlLicence.Controls.Add(Me.rtf)
        Me.pnlLicence.Controls.Add(Me.btnSave)
        Me.pnlLicence.Controls.Add(Me.chkItalic)
        Me.pnlLicence.Controls.Add(Me.btnOpen)
        Me.pnlLicence.Controls.Add(Me.chkUnderline)
        Me.pnlLicence.Controls.Add(Me.chkBold)
        Me.pnlLicence.Controls.Add(Me.cmbSize)
        Me.pnlLicence.Enabled = False
        Me.pnlLicence.Location = New System.Drawing.Point(5, 31)
        Me.pnlLicence.Name = "pnlLicence"
        Me.pnlLicence.Size = New System.Drawing.Size(411, 417)
        Me.pnlLicence.TabIndex = 1
        'cmbFont
        Me.cmbFont.FormattingEnabled = True
        Me.cmbFont.Location = New System.Drawing.Point(2, 3)
        Me.cmbFont.Name = "cmbFont"
        Me.cmbFont.Size = New System.Drawing.Size(167, 21)
        Me.cmbFont.TabIndex = 0
        'rtf
        Me.rtf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rtf.Location = New System.Drawing.Point(2, 32)
        Me.rtf.Name = "rtf"
        Me.rtf.Size = New System.Drawing.Size(407, 380)
        Me.rtf.TabIndex = 7
        Me.rtf.Text = ""
        'btnSave
        Me.btnSave.Location = New System.Drawing.Point(353, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(56, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        'chkItalic
        Me.chkItalic.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkItalic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkItalic.Location = New System.Drawing.Point(240, 3)
        Me.chkItalic.Name = "chkItalic"
        Me.chkItalic.Size = New System.Drawing.Size(23, 23)
        Me.chkItalic.TabIndex = 3
        Me.chkItalic.Tag = "1"
        Me.chkItalic.Text = "i"
        Me.chkItalic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkItalic.UseVisualStyleBackColor = True
        'btnOpen
        Me.btnOpen.Location = New System.Drawing.Point(291, 3)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(56, 23)
        Me.btnOpen.TabIndex = 5
        Me.btnOpen.Text = "Open"
        Me.btnOpen.UseVisualStyleBackColor = True
        'chkUnderline
        Me.chkUnderline.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkUnderline.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUnderline.Location = New System.Drawing.Point(262, 3)
        Me.chkUnderline.Name = "chkUnderline"
        Me.chkUnderline.Size = New System.Drawing.Size(23, 23)
        Me.chkUnderline.TabIndex = 4
        Me.chkUnderline.Tag = "2"
        Me.chkUnderline.Text = "U"
        Me.chkUnderline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkUnderline.UseVisualStyleBackColor = True
        'chkBold
        Me.chkBold.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkBold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBold.Location = New System.Drawing.Point(218, 3)
        Me.chkBold.Name = "chkBold"
        Me.chkBold.Size = New System.Drawing.Size(23, 23)
        Me.chkBold.TabIndex = 2
        Me.chkBold.Tag = "0"
        Me.chkBold.Text = "B"
        Me.chkBold.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkBold.UseVisualStyleBackColor = True
        'cmbSize
        Me.cmbSize.FormattingEnabled = True
        Me.cmbSize.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "24", "26", "28", "36", "48", "72"})
        Me.cmbSize.Location = New System.Drawing.Point(175, 3)
        Me.cmbSize.Name = "cmbSize"
        Me.cmbSize.Size = New System.Drawing.Size(37, 21)
        Me.cmbSize.TabIndex = 1
        Me.cmbSize.Text = "8"
        'chkLicence
        Me.chkLicence.AutoSize = True
        Me.chkLicence.Location = New System.Drawing.Point(8, 8)
        Me.chkLicence.Name = "chkLicence"
        Me.chkLicence.Size = New System.Drawing.Size(143, 17)
        Me.chkLicence.TabIndex = 0
        Me.chkLicence.Text = "Show licence agreement"
        Me.chkLicence.UseVisualStyleBackColor = True
        'pnl3
        Me.pnl3.Controls.Add(Me.GroupBox9)
        Me.pnl3.Controls.Add(Me.chkCompDone)
        Me.pnl3.Controls.Add(Me.prog)
        Me.pnl3.Controls.Add(Me.btnOutput)
        Me.pnl3.Controls.Add(Me.txtOutput)
        Me.pnl3.Controls.Add(Me.Label36)
        Me.pnl3.Controls.Add(Me.picUninstall)
        Me.pnl3.Controls.Add(Me.btnUninstall)
        Me.pnl3.Controls.Add(Me.txtUninstall)
        Me.pnl3.Controls.Add(Me.Label35)
        Me.pnl3.Controls.Add(Me.picIcon)
        Me.pnl3.Controls.Add(Me.btnSetIcon)
        Me.pnl3.Controls.Add(Me.txtIcon)
        Me.pnl3.Controls.Add(Me.Label29)
        Me.pnl3.Controls.Add(Me.btnCompile)
        Me.pnl3.Location = New System.Drawing.Point(0, 96)
        Me.pnl3.Name = "pnl3"
        Me.pnl3.Size = New System.Drawing.Size(423, 454)
        Me.pnl3.TabIndex = 34
        'GroupBox9
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.txtLog)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(11, 144)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(403, 272)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Complication Log"
        'txtLog
        Me.txtLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLog.Location = New System.Drawing.Point(12, 23)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ReadOnly = True
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(380, 237)
        Me.txtLog.TabIndex = 0
        'chkCompDone
        Me.chkCompDone.AutoSize = True
        Me.chkCompDone.Location = New System.Drawing.Point(12, 113)
        Me.chkCompDone.Name = "chkCompDone"
        Me.chkCompDone.Size = New System.Drawing.Size(137, 17)
        Me.chkCompDone.TabIndex = 6
        Me.chkCompDone.Text = "Open folder when done"
        Me.chkCompDone.UseVisualStyleBackColor = True
        'prog
        Me.prog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.prog.Location = New System.Drawing.Point(10, 422)
        Me.prog.Maximum = 14
        Me.prog.Name = "prog"
        Me.prog.Size = New System.Drawing.Size(403, 23)
        Me.prog.TabIndex = 9
        'btnOutput
        Me.btnOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOutput.Location = New System.Drawing.Point(309, 81)
        Me.btnOutput.Name = "btnOutput"
        Me.btnOutput.Size = New System.Drawing.Size(64, 23)
        Me.btnOutput.TabIndex = 5
        Me.btnOutput.Text = "Browse..."
        Me.btnOutput.UseVisualStyleBackColor = True
        'txtOutput
        Me.txtOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput.Location = New System.Drawing.Point(83, 82)
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.Size = New System.Drawing.Size(220, 20)
        Me.txtOutput.TabIndex = 4
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(9, 85)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(66, 13)
        Me.Label36.TabIndex = 49
        Me.Label36.Text = "Output path:"
        'picUninstall
        Me.picUninstall.Location = New System.Drawing.Point(379, 44)
        Me.picUninstall.Name = "picUninstall"
        Me.picUninstall.Size = New System.Drawing.Size(32, 32)
        Me.picUninstall.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picUninstall.TabIndex = 48
        Me.picUninstall.TabStop = False
        'btnUninstall
        Me.btnUninstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUninstall.Location = New System.Drawing.Point(309, 43)
        Me.btnUninstall.Name = "btnUninstall"
        Me.btnUninstall.Size = New System.Drawing.Size(64, 23)
        Me.btnUninstall.TabIndex = 3
        Me.btnUninstall.Text = "Browse..."
        Me.btnUninstall.UseVisualStyleBackColor = True
        'txtUninstall
        Me.txtUninstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUninstall.Location = New System.Drawing.Point(83, 44)
        Me.txtUninstall.Name = "txtUninstall"
        Me.txtUninstall.Size = New System.Drawing.Size(220, 20)
        Me.txtUninstall.TabIndex = 2
        Me.txtUninstall.Text = "<DEFAULT>"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(9, 47)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(73, 13)
        Me.Label35.TabIndex = 45
        Me.Label35.Text = "Uninstall icon:"
        'picIcon
        Me.picIcon.Location = New System.Drawing.Point(379, 6)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(32, 32)
        Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picIcon.TabIndex = 43
        Me.picIcon.TabStop = False
        'btnSetIcon
        Me.btnSetIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetIcon.Location = New System.Drawing.Point(309, 5)
        Me.btnSetIcon.Name = "btnSetIcon"
        Me.btnSetIcon.Size = New System.Drawing.Size(64, 23)
        Me.btnSetIcon.TabIndex = 1
        Me.btnSetIcon.Text = "Browse..."
        Me.btnSetIcon.UseVisualStyleBackColor = True
        'txtIcon
        Me.txtIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIcon.Location = New System.Drawing.Point(83, 6)
        Me.txtIcon.Name = "txtIcon"
        Me.txtIcon.Size = New System.Drawing.Size(220, 20)
        Me.txtIcon.TabIndex = 0
        Me.txtIcon.Text = "<DEFAULT>"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(9, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(61, 13)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Setup icon:"
        'btnCompile
        Me.btnCompile.Enabled = False
        Me.btnCompile.Location = New System.Drawing.Point(338, 111)
        Me.btnCompile.Name = "btnCompile"
        Me.btnCompile.Size = New System.Drawing.Size(75, 23)
        Me.btnCompile.TabIndex = 7
        Me.btnCompile.Text = "Build"
        Me.btnCompile.UseVisualStyleBackColor = True
        'pnl0
        Me.pnl0.Controls.Add(Me.GroupBox1)
        Me.pnl0.Controls.Add(Me.Label11)
        Me.pnl0.Controls.Add(Me.cmbPlatform)
        Me.pnl0.Controls.Add(Me.GroupBox3)
        Me.pnl0.Controls.Add(Me.GroupBox7)
        Me.pnl0.Controls.Add(Me.txtCompany)
        Me.pnl0.Controls.Add(Me.Label3)
        Me.pnl0.Controls.Add(Me.txtVersion4)
        Me.pnl0.Controls.Add(Me.txtVersion3)
        Me.pnl0.Controls.Add(Me.txtVersion2)
        Me.pnl0.Controls.Add(Me.txtVersion1)
        Me.pnl0.Controls.Add(Me.txtName)
        Me.pnl0.Controls.Add(Me.Label2)
        Me.pnl0.Controls.Add(Me.Label1)
        Me.pnl0.Controls.Add(Me.Label6)
        Me.pnl0.Controls.Add(Me.Label5)
        Me.pnl0.Controls.Add(Me.Label4)
        Me.pnl0.Controls.Add(Me.GroupBox8)
        Me.pnl0.Location = New System.Drawing.Point(0, 25)
        Me.pnl0.Name = "pnl0"
        Me.pnl0.Size = New System.Drawing.Size(423, 828)
        Me.pnl0.TabIndex = 0
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.dgvAssoc)
        Me.GroupBox1.Controls.Add(Me.btnRemoveAssoc)
        Me.GroupBox1.Controls.Add(Me.btnAddAssoc)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 633)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(403, 184)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File Associations"
        'dgvAssoc
        Me.dgvAssoc.AllowDrop = True
        Me.dgvAssoc.AllowUserToAddRows = False
        Me.dgvAssoc.AllowUserToResizeRows = False
        Me.dgvAssoc.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvAssoc.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvAssoc.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvAssoc.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(1)
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAssoc.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvAssoc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAssoc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column6})
        Me.dgvAssoc.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.dgvAssoc.EnableHeadersVisualStyles = False
        Me.dgvAssoc.GridColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvAssoc.Location = New System.Drawing.Point(10, 22)
        Me.dgvAssoc.MultiSelect = False
        Me.dgvAssoc.Name = "dgvAssoc"
        Me.dgvAssoc.RowHeadersVisible = False
        Me.dgvAssoc.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAssoc.Size = New System.Drawing.Size(382, 121)
        Me.dgvAssoc.TabIndex = 0
        'DataGridViewImageColumn1
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewImageColumn1.Width = 21
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.HeaderText = "File Type "
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 90
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.HeaderText = "File Extension"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.Width = 113
        'Column6
        Me.Column6.HeaderText = "Icon"
        Me.Column6.Name = "Column6"
        Me.Column6.Text = "Browse..."
        Me.Column6.Width = 40
        'btnRemoveAssoc
        Me.btnRemoveAssoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveAssoc.Location = New System.Drawing.Point(104, 149)
        Me.btnRemoveAssoc.Name = "btnRemoveAssoc"
        Me.btnRemoveAssoc.Size = New System.Drawing.Size(100, 23)
        Me.btnRemoveAssoc.TabIndex = 2
        Me.btnRemoveAssoc.Text = "Remove file type"
        Me.btnRemoveAssoc.UseVisualStyleBackColor = True
        'btnAddAssoc
        Me.btnAddAssoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddAssoc.Location = New System.Drawing.Point(10, 149)
        Me.btnAddAssoc.Name = "btnAddAssoc"
        Me.btnAddAssoc.Size = New System.Drawing.Size(88, 23)
        Me.btnAddAssoc.TabIndex = 1
        Me.btnAddAssoc.Text = "New File Type"
        Me.btnAddAssoc.UseVisualStyleBackColor = True
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(216, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "Platform:"
        'cmbPlatform
        Me.cmbPlatform.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlatform.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPlatform.FormattingEnabled = True
        Me.cmbPlatform.Items.AddRange(New Object() {"32-bit", "64-bit"})
        Me.cmbPlatform.Location = New System.Drawing.Point(276, 31)
        Me.cmbPlatform.Name = "cmbPlatform"
        Me.cmbPlatform.Size = New System.Drawing.Size(71, 21)
        Me.cmbPlatform.TabIndex = 6
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.btnRemoveFolder)
        Me.GroupBox3.Controls.Add(Me.trvFolders)
        Me.GroupBox3.Controls.Add(Me.btnAddFolder)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(11, 166)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(403, 184)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Application Folders"
        'btnRemoveFolder
        Me.btnRemoveFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveFolder.Location = New System.Drawing.Point(89, 149)
        Me.btnRemoveFolder.Name = "btnRemoveFolder"
        Me.btnRemoveFolder.Size = New System.Drawing.Size(86, 23)
        Me.btnRemoveFolder.TabIndex = 2
        Me.btnRemoveFolder.Text = "Remove folder"
        Me.btnRemoveFolder.UseVisualStyleBackColor = True
        'trvFolders
        Me.trvFolders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.trvFolders.ImageIndex = 0
        Me.trvFolders.ImageList = Me.iml
        Me.trvFolders.Location = New System.Drawing.Point(12, 23)
        Me.trvFolders.Name = "trvFolders"
        Me.trvFolders.SelectedImageIndex = 0
        Me.trvFolders.Size = New System.Drawing.Size(382, 120)
        Me.trvFolders.TabIndex = 0
        'iml
        Me.iml.ImageStream = CType(resources.GetObject("iml.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.iml.TransparentColor = System.Drawing.Color.Transparent
        Me.iml.Images.SetKeyName(0, "folder1.png")
        Me.iml.Images.SetKeyName(1, "Blank1.ico")
        'btnAddFolder
        Me.btnAddFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddFolder.Location = New System.Drawing.Point(12, 149)
        Me.btnAddFolder.Name = "btnAddFolder"
        Me.btnAddFolder.Size = New System.Drawing.Size(71, 23)
        Me.btnAddFolder.TabIndex = 1
        Me.btnAddFolder.Text = "New folder"
        Me.btnAddFolder.UseVisualStyleBackColor = True
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.txtStart)
        Me.GroupBox7.Controls.Add(Me.txtAD)
        Me.GroupBox7.Controls.Add(Me.txtPF)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(11, 62)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(403, 96)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Installation Paths"
        'txtStart
        Me.txtStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStart.Location = New System.Drawing.Point(70, 67)
        Me.txtStart.Name = "txtStart"
        Me.txtStart.Size = New System.Drawing.Size(324, 20)
        Me.txtStart.TabIndex = 2
        Me.txtStart.Text = "Programs\Company\Product"
        'txtAD
        Me.txtAD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAD.Location = New System.Drawing.Point(112, 41)
        Me.txtAD.Name = "txtAD"
        Me.txtAD.Size = New System.Drawing.Size(282, 20)
        Me.txtAD.TabIndex = 1
        Me.txtAD.Text = "Company\Product"
        'txtPF
        Me.txtPF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPF.Location = New System.Drawing.Point(96, 15)
        Me.txtPF.Name = "txtPF"
        Me.txtPF.Size = New System.Drawing.Size(298, 20)
        Me.txtPF.TabIndex = 0
        Me.txtPF.Text = "Company\Product"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 44)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 13)
        Me.Label7.TabIndex = 43
        Me.Label7.Text = "\AppData\Roaming\"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "C:\Program Files\"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(9, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 13)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Start Menu\"
        'txtCompany
        Me.txtCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompany.Location = New System.Drawing.Point(69, 6)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(137, 20)
        Me.txtCompany.TabIndex = 0
        Me.txtCompany.Text = "Company"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Company:"
        'txtVersion4
        Me.txtVersion4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersion4.Location = New System.Drawing.Point(171, 31)
        Me.txtVersion4.Name = "txtVersion4"
        Me.txtVersion4.Size = New System.Drawing.Size(28, 20)
        Me.txtVersion4.TabIndex = 5
        Me.txtVersion4.Text = "0"
        'txtVersion3
        Me.txtVersion3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersion3.Location = New System.Drawing.Point(137, 31)
        Me.txtVersion3.Name = "txtVersion3"
        Me.txtVersion3.Size = New System.Drawing.Size(28, 20)
        Me.txtVersion3.TabIndex = 4
        Me.txtVersion3.Text = "0"
        'txtVersion2
        Me.txtVersion2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersion2.Location = New System.Drawing.Point(103, 31)
        Me.txtVersion2.Name = "txtVersion2"
        Me.txtVersion2.Size = New System.Drawing.Size(28, 20)
        Me.txtVersion2.TabIndex = 3
        Me.txtVersion2.Text = "0"
        'txtVersion1
        Me.txtVersion1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVersion1.Location = New System.Drawing.Point(69, 31)
        Me.txtVersion1.Name = "txtVersion1"
        Me.txtVersion1.Size = New System.Drawing.Size(28, 20)
        Me.txtVersion1.TabIndex = 2
        Me.txtVersion1.Text = "1"
        'txtName
        Me.txtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(276, 6)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(137, 20)
        Me.txtName.TabIndex = 1
        Me.txtName.Text = "Product"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Version:"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(216, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Name:"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(163, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "."
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(129, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "."
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(95, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "."
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.chkUninstall)
        Me.GroupBox8.Controls.Add(Me.dgvFiles)
        Me.GroupBox8.Controls.Add(Me.btnRemoveFile)
        Me.GroupBox8.Controls.Add(Me.btnAddFile)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(11, 358)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(403, 269)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Application Files"
        'chkUninstall
        Me.chkUninstall.AutoSize = True
        Me.chkUninstall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUninstall.Location = New System.Drawing.Point(12, 241)
        Me.chkUninstall.Name = "chkUninstall"
        Me.chkUninstall.Size = New System.Drawing.Size(169, 17)
        Me.chkUninstall.TabIndex = 3
        Me.chkUninstall.Text = "Include uninstall on start menu"
        Me.chkUninstall.UseVisualStyleBackColor = True
        'dgvFiles
        Me.dgvFiles.AllowDrop = True
        Me.dgvFiles.AllowUserToAddRows = False
        Me.dgvFiles.AllowUserToResizeRows = False
        Me.dgvFiles.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvFiles.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvFiles.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvFiles.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(1)
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvFiles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFiles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column1, Me.Column2, Me.Column3, Me.Column5})
        Me.dgvFiles.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvFiles.EnableHeadersVisualStyles = False
        Me.dgvFiles.GridColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvFiles.Location = New System.Drawing.Point(12, 23)
        Me.dgvFiles.MultiSelect = False
        Me.dgvFiles.Name = "dgvFiles"
        Me.dgvFiles.RowHeadersVisible = False
        Me.dgvFiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvFiles.Size = New System.Drawing.Size(382, 183)
        Me.dgvFiles.TabIndex = 0
        'Column4
        Me.Column4.HeaderText = ""
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column4.Width = 21
        'Column1
        Me.Column1.HeaderText = "Filename"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 84
        'Column2
        Me.Column2.HeaderText = "Installation path"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 106
        'Column3
        Me.Column3.HeaderText = "Shortcut(s)"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 77
        'Column5
        Me.Column5.HeaderText = "Main EXE"
        Me.Column5.Name = "Column5"
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column5.Width = 89
        'btnRemoveFile
        Me.btnRemoveFile.Enabled = False
        Me.btnRemoveFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveFile.Location = New System.Drawing.Point(87, 212)
        Me.btnRemoveFile.Name = "btnRemoveFile"
        Me.btnRemoveFile.Size = New System.Drawing.Size(86, 23)
        Me.btnRemoveFile.TabIndex = 2
        Me.btnRemoveFile.Text = "Remove file"
        Me.btnRemoveFile.UseVisualStyleBackColor = True
        'btnAddFile
        Me.btnAddFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddFile.Location = New System.Drawing.Point(10, 212)
        Me.btnAddFile.Name = "btnAddFile"
        Me.btnAddFile.Size = New System.Drawing.Size(71, 23)
        Me.btnAddFile.TabIndex = 1
        Me.btnAddFile.Text = "Add file(s)"
        Me.btnAddFile.UseVisualStyleBackColor = True
        'ofd
        Me.ofd.InitialDirectory = "C:\"
        Me.ofd.Multiselect = True
        'sfd
        Me.sfd.Filter = "Rich Text Format (*.rtf)|*.rtf"
        'vscrll
        Me.vscrll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vscrll.Location = New System.Drawing.Point(423, 24)
        Me.vscrll.Name = "vscrll"
        Me.vscrll.Size = New System.Drawing.Size(21, 715)
        Me.vscrll.SmallChange = 5
        Me.vscrll.TabIndex = 33
        'frmMain
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 741)
        Me.Controls.Add(Me.mns)
        Me.Controls.Add(Me.vscrll)
        Me.Controls.Add(Me.pnlSettings)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.mns
        Me.Name = "frmMain"
        Me.Text = "DratInstaller"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mns.ResumeLayout(False)
        Me.mns.PerformLayout()
        Me.pnlSettings.ResumeLayout(False)
        Me.pnl1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.grpStart.ResumeLayout(False)
        Me.grpStart.PerformLayout()
        Me.grpAdd.ResumeLayout(False)
        Me.grpAdd.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.grpLicence.ResumeLayout(False)
        Me.grpLicence.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnl2.ResumeLayout(False)
        Me.pnl2.PerformLayout()
        Me.pnlLicence.ResumeLayout(False)
        Me.pnl3.ResumeLayout(False)
        Me.pnl3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.picUninstall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl0.ResumeLayout(False)
        Me.pnl0.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvAssoc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.dgvFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mns As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlSettings As System.Windows.Forms.Panel
    Friend WithEvents rad0 As System.Windows.Forms.RadioButton
    Friend WithEvents rad3 As System.Windows.Forms.RadioButton
    Friend WithEvents rad2 As System.Windows.Forms.RadioButton
    Friend WithEvents rad1 As System.Windows.Forms.RadioButton
    Friend WithEvents pnl1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtFinTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtFinBody As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtInstallSub As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtInstall As System.Windows.Forms.TextBox
    Friend WithEvents grpStart As System.Windows.Forms.GroupBox
    Friend WithEvents txtStartSub As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtStartTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtStartBody As System.Windows.Forms.TextBox
    Friend WithEvents grpAdd As System.Windows.Forms.GroupBox
    Friend WithEvents txtAddSub As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtAddTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtAddBody As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnApp As System.Windows.Forms.Button
    Friend WithEvents txtApp As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAppSub As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAppTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtAppBody As System.Windows.Forms.TextBox
    Friend WithEvents grpLicence As System.Windows.Forms.GroupBox
    Friend WithEvents txtLicenceSub As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtLicenceTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtLicenceBody As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSide As System.Windows.Forms.Button
    Friend WithEvents txtSide As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtWelcomeTitle As System.Windows.Forms.TextBox
    Friend WithEvents txtWelcomeBody As System.Windows.Forms.TextBox
    Friend WithEvents pnl2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLicence As System.Windows.Forms.Panel
    Friend WithEvents cmbFont As System.Windows.Forms.ComboBox
    Friend WithEvents rtf As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents chkItalic As System.Windows.Forms.CheckBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents chkUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents chkBold As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSize As System.Windows.Forms.ComboBox
    Friend WithEvents chkLicence As System.Windows.Forms.CheckBox
    Friend WithEvents pnl3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents chkCompDone As System.Windows.Forms.CheckBox
    Friend WithEvents prog As System.Windows.Forms.ProgressBar
    Friend WithEvents btnOutput As System.Windows.Forms.Button
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents picUninstall As System.Windows.Forms.PictureBox
    Friend WithEvents btnUninstall As System.Windows.Forms.Button
    Friend WithEvents txtUninstall As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents btnSetIcon As System.Windows.Forms.Button
    Friend WithEvents txtIcon As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnCompile As System.Windows.Forms.Button
    Friend WithEvents pnl0 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvAssoc As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents btnRemoveAssoc As System.Windows.Forms.Button
    Friend WithEvents btnAddAssoc As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbPlatform As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoveFolder As System.Windows.Forms.Button
    Friend WithEvents trvFolders As System.Windows.Forms.TreeView
    Friend WithEvents iml As System.Windows.Forms.ImageList
    Friend WithEvents btnAddFolder As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtStart As System.Windows.Forms.TextBox
    Friend WithEvents txtAD As System.Windows.Forms.TextBox
    Friend WithEvents txtPF As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtVersion4 As System.Windows.Forms.TextBox
    Friend WithEvents txtVersion3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVersion2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVersion1 As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chkUninstall As System.Windows.Forms.CheckBox
    Friend WithEvents dgvFiles As System.Windows.Forms.DataGridView
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents btnRemoveFile As System.Windows.Forms.Button
    Friend WithEvents btnAddFile As System.Windows.Forms.Button
    Friend WithEvents ofd As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sfd As System.Windows.Forms.SaveFileDialog
    Friend WithEvents vscrll As System.Windows.Forms.VScrollBar
End Class
