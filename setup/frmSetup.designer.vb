<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetup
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
        Me.picSide = New System.Windows.Forms.PictureBox()
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblSub = New System.Windows.Forms.Label()
        Me.picApp = New System.Windows.Forms.PictureBox()
        Me.pnlWelcome = New System.Windows.Forms.Panel()
        Me.lblWelcomeTitle = New System.Windows.Forms.Label()
        Me.lblWelcomeBody = New System.Windows.Forms.Label()
        Me.pnlLicence = New System.Windows.Forms.Panel()
        Me.lblLicenceBody = New System.Windows.Forms.Label()
        Me.rtfLicence = New System.Windows.Forms.RichTextBox()
        Me.radAccept = New System.Windows.Forms.RadioButton()
        Me.radDecline = New System.Windows.Forms.RadioButton()
        Me.pnlFolder = New System.Windows.Forms.Panel()
        Me.lblFolderBody = New System.Windows.Forms.Label()
        Me.txtFolder = New System.Windows.Forms.TextBox()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.pnlTasks = New System.Windows.Forms.Panel()
        Me.lblTasksBody = New System.Windows.Forms.Label()
        Me.clbTasks = New System.Windows.Forms.CheckedListBox()
        Me.pnlStart = New System.Windows.Forms.Panel()
        Me.lblStartBody = New System.Windows.Forms.Label()
        Me.txtStartMenu = New System.Windows.Forms.TextBox()
        Me.pnlInstall = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.progInstall = New System.Windows.Forms.ProgressBar()
        Me.pnlComplete = New System.Windows.Forms.Panel()
        Me.lblCompleteTitle = New System.Windows.Forms.Label()
        Me.lblCompleteBody = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.fbd = New System.Windows.Forms.FolderBrowserDialog()
        Me.pnlHeader.SuspendLayout()
        Me.pnlWelcome.SuspendLayout()
        Me.pnlLicence.SuspendLayout()
        Me.pnlFolder.SuspendLayout()
        Me.pnlTasks.SuspendLayout()
        Me.pnlStart.SuspendLayout()
        Me.pnlInstall.SuspendLayout()
        Me.pnlComplete.SuspendLayout()
        CType(Me.picSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picApp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'picSide
        Me.picSide.BackColor = System.Drawing.SystemColors.ControlDark
        Me.picSide.Location = New System.Drawing.Point(0, 0)
        Me.picSide.Size = New System.Drawing.Size(164, 313)
        Me.picSide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSide.TabStop = False
        Me.picSide.Name = "picSide"
        'pnlHeader
        Me.pnlHeader.Controls.Add(Me.lblTitle)
        Me.pnlHeader.Controls.Add(Me.lblSub)
        Me.pnlHeader.Controls.Add(Me.picApp)
        Me.pnlHeader.BackColor = System.Drawing.SystemColors.Window
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Size = New System.Drawing.Size(494, 58)
        Me.pnlHeader.Name = "pnlHeader"
        'lblTitle
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 9)
        Me.lblTitle.Size = New System.Drawing.Size(410, 16)
        Me.lblTitle.Name = "lblTitle"
        'lblSub
        Me.lblSub.Location = New System.Drawing.Point(24, 29)
        Me.lblSub.Size = New System.Drawing.Size(398, 26)
        Me.lblSub.Name = "lblSub"
        'picApp
        Me.picApp.Location = New System.Drawing.Point(434, 5)
        Me.picApp.Size = New System.Drawing.Size(48, 48)
        Me.picApp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picApp.TabStop = False
        Me.picApp.Name = "picApp"
        'pnlWelcome
        Me.pnlWelcome.Controls.Add(Me.lblWelcomeTitle)
        Me.pnlWelcome.Controls.Add(Me.lblWelcomeBody)
        Me.pnlWelcome.Location = New System.Drawing.Point(176, 0)
        Me.pnlWelcome.Size = New System.Drawing.Size(306, 313)
        Me.pnlWelcome.Tag = "Welcome"
        Me.pnlWelcome.Name = "pnlWelcome"
        'lblWelcomeTitle
        Me.lblWelcomeTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWelcomeTitle.Location = New System.Drawing.Point(0, 12)
        Me.lblWelcomeTitle.Size = New System.Drawing.Size(306, 50)
        Me.lblWelcomeTitle.Tag = "WelcomeTitle"
        Me.lblWelcomeTitle.Name = "lblWelcomeTitle"
        'lblWelcomeBody
        Me.lblWelcomeBody.Location = New System.Drawing.Point(0, 70)
        Me.lblWelcomeBody.Size = New System.Drawing.Size(306, 230)
        Me.lblWelcomeBody.Tag = "WelcomeBody"
        Me.lblWelcomeBody.Name = "lblWelcomeBody"
        'pnlLicence
        Me.pnlLicence.Controls.Add(Me.lblLicenceBody)
        Me.pnlLicence.Controls.Add(Me.rtfLicence)
        Me.pnlLicence.Controls.Add(Me.radAccept)
        Me.pnlLicence.Controls.Add(Me.radDecline)
        Me.pnlLicence.Location = New System.Drawing.Point(12, 64)
        Me.pnlLicence.Size = New System.Drawing.Size(470, 249)
        Me.pnlLicence.Tag = "Licence"
        Me.pnlLicence.Name = "pnlLicence"
        'lblLicenceBody
        Me.lblLicenceBody.Location = New System.Drawing.Point(0, 0)
        Me.lblLicenceBody.Size = New System.Drawing.Size(470, 30)
        Me.lblLicenceBody.Tag = "LicenceBody"
        Me.lblLicenceBody.Name = "lblLicenceBody"
        'rtfLicence
        Me.rtfLicence.Location = New System.Drawing.Point(0, 32)
        Me.rtfLicence.ReadOnly = True
        Me.rtfLicence.Size = New System.Drawing.Size(470, 170)
        Me.rtfLicence.TabIndex = 0
        Me.rtfLicence.Name = "rtfLicence"
        'radAccept
        Me.radAccept.AutoSize = True
        Me.radAccept.Location = New System.Drawing.Point(0, 208)
        Me.radAccept.TabIndex = 1
        Me.radAccept.Text = "I accept the agreement"
        Me.radAccept.Name = "radAccept"
        'radDecline
        Me.radDecline.AutoSize = True
        Me.radDecline.Checked = True
        Me.radDecline.Location = New System.Drawing.Point(0, 228)
        Me.radDecline.TabIndex = 2
        Me.radDecline.Text = "I do not accept the agreement"
        Me.radDecline.Name = "radDecline"
        'pnlFolder
        Me.pnlFolder.Controls.Add(Me.lblFolderBody)
        Me.pnlFolder.Controls.Add(Me.txtFolder)
        Me.pnlFolder.Controls.Add(Me.btnBrowse)
        Me.pnlFolder.Location = New System.Drawing.Point(12, 64)
        Me.pnlFolder.Size = New System.Drawing.Size(470, 249)
        Me.pnlFolder.Tag = "Folder"
        Me.pnlFolder.Name = "pnlFolder"
        'lblFolderBody
        Me.lblFolderBody.Location = New System.Drawing.Point(0, 0)
        Me.lblFolderBody.Size = New System.Drawing.Size(470, 40)
        Me.lblFolderBody.Tag = "FolderBody"
        Me.lblFolderBody.Name = "lblFolderBody"
        'txtFolder
        Me.txtFolder.Location = New System.Drawing.Point(0, 48)
        Me.txtFolder.Size = New System.Drawing.Size(382, 20)
        Me.txtFolder.TabIndex = 0
        Me.txtFolder.Name = "txtFolder"
        'btnBrowse
        Me.btnBrowse.Location = New System.Drawing.Point(395, 46)
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 1
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        Me.btnBrowse.Name = "btnBrowse"
        'pnlTasks
        Me.pnlTasks.Controls.Add(Me.lblTasksBody)
        Me.pnlTasks.Controls.Add(Me.clbTasks)
        Me.pnlTasks.Location = New System.Drawing.Point(12, 64)
        Me.pnlTasks.Size = New System.Drawing.Size(470, 249)
        Me.pnlTasks.Tag = "Tasks"
        Me.pnlTasks.Name = "pnlTasks"
        'lblTasksBody
        Me.lblTasksBody.Location = New System.Drawing.Point(0, 0)
        Me.lblTasksBody.Size = New System.Drawing.Size(470, 40)
        Me.lblTasksBody.Tag = "TasksBody"
        Me.lblTasksBody.Name = "lblTasksBody"
        'clbTasks
        Me.clbTasks.CheckOnClick = True
        Me.clbTasks.Location = New System.Drawing.Point(0, 44)
        Me.clbTasks.Size = New System.Drawing.Size(470, 199)
        Me.clbTasks.TabIndex = 0
        Me.clbTasks.Name = "clbTasks"
        'pnlStart
        Me.pnlStart.Controls.Add(Me.lblStartBody)
        Me.pnlStart.Controls.Add(Me.txtStartMenu)
        Me.pnlStart.Location = New System.Drawing.Point(12, 64)
        Me.pnlStart.Size = New System.Drawing.Size(470, 249)
        Me.pnlStart.Tag = "Start"
        Me.pnlStart.Name = "pnlStart"
        'lblStartBody
        Me.lblStartBody.Location = New System.Drawing.Point(0, 0)
        Me.lblStartBody.Size = New System.Drawing.Size(470, 40)
        Me.lblStartBody.Tag = "StartBody"
        Me.lblStartBody.Name = "lblStartBody"
        'txtStartMenu
        Me.txtStartMenu.Location = New System.Drawing.Point(0, 48)
        Me.txtStartMenu.Size = New System.Drawing.Size(470, 20)
        Me.txtStartMenu.TabIndex = 0
        Me.txtStartMenu.Name = "txtStartMenu"
        'pnlInstall
        Me.pnlInstall.Controls.Add(Me.lblStatus)
        Me.pnlInstall.Controls.Add(Me.progInstall)
        Me.pnlInstall.Location = New System.Drawing.Point(12, 64)
        Me.pnlInstall.Size = New System.Drawing.Size(470, 249)
        Me.pnlInstall.Tag = "Install"
        Me.pnlInstall.Name = "pnlInstall"
        'lblStatus
        Me.lblStatus.Location = New System.Drawing.Point(0, 20)
        Me.lblStatus.Size = New System.Drawing.Size(470, 20)
        Me.lblStatus.Name = "lblStatus"
        'progInstall
        Me.progInstall.Location = New System.Drawing.Point(0, 48)
        Me.progInstall.Size = New System.Drawing.Size(470, 23)
        Me.progInstall.Name = "progInstall"
        'pnlComplete
        Me.pnlComplete.Controls.Add(Me.lblCompleteTitle)
        Me.pnlComplete.Controls.Add(Me.lblCompleteBody)
        Me.pnlComplete.Location = New System.Drawing.Point(176, 0)
        Me.pnlComplete.Size = New System.Drawing.Size(306, 313)
        Me.pnlComplete.Tag = "Complete"
        Me.pnlComplete.Name = "pnlComplete"
        'lblCompleteTitle
        Me.lblCompleteTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompleteTitle.Location = New System.Drawing.Point(0, 12)
        Me.lblCompleteTitle.Size = New System.Drawing.Size(306, 50)
        Me.lblCompleteTitle.Tag = "CompleteTitle"
        Me.lblCompleteTitle.Name = "lblCompleteTitle"
        'lblCompleteBody
        Me.lblCompleteBody.Location = New System.Drawing.Point(0, 70)
        Me.lblCompleteBody.Size = New System.Drawing.Size(306, 230)
        Me.lblCompleteBody.Tag = "CompleteBody"
        Me.lblCompleteBody.Name = "lblCompleteBody"
        'lblLine
        Me.lblLine.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLine.Location = New System.Drawing.Point(0, 316)
        Me.lblLine.Size = New System.Drawing.Size(494, 2)
        Me.lblLine.Name = "lblLine"
        'btnBack
        Me.btnBack.Location = New System.Drawing.Point(245, 327)
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "< Back"
        Me.btnBack.UseVisualStyleBackColor = True
        Me.btnBack.Name = "btnBack"
        'btnNext
        Me.btnNext.Location = New System.Drawing.Point(326, 327)
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 0
        Me.btnNext.Text = "Next >"
        Me.btnNext.UseVisualStyleBackColor = True
        Me.btnNext.Name = "btnNext"
        'btnCancel
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(407, 327)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Name = "btnCancel"
        'fbd
        'frmSetup
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(494, 360)
        Me.Controls.Add(Me.picSide)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlWelcome)
        Me.Controls.Add(Me.pnlLicence)
        Me.Controls.Add(Me.pnlFolder)
        Me.Controls.Add(Me.pnlTasks)
        Me.Controls.Add(Me.pnlStart)
        Me.Controls.Add(Me.pnlInstall)
        Me.Controls.Add(Me.pnlComplete)
        Me.Controls.Add(Me.lblLine)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup"
        CType(Me.picSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picApp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlWelcome.ResumeLayout(False)
        Me.pnlLicence.ResumeLayout(False)
        Me.pnlLicence.PerformLayout()
        Me.pnlFolder.ResumeLayout(False)
        Me.pnlFolder.PerformLayout()
        Me.pnlTasks.ResumeLayout(False)
        Me.pnlStart.ResumeLayout(False)
        Me.pnlStart.PerformLayout()
        Me.pnlInstall.ResumeLayout(False)
        Me.pnlComplete.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picSide As System.Windows.Forms.PictureBox
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblSub As System.Windows.Forms.Label
    Friend WithEvents picApp As System.Windows.Forms.PictureBox
    Friend WithEvents pnlWelcome As System.Windows.Forms.Panel
    Friend WithEvents lblWelcomeTitle As System.Windows.Forms.Label
    Friend WithEvents lblWelcomeBody As System.Windows.Forms.Label
    Friend WithEvents pnlLicence As System.Windows.Forms.Panel
    Friend WithEvents lblLicenceBody As System.Windows.Forms.Label
    Friend WithEvents rtfLicence As System.Windows.Forms.RichTextBox
    Friend WithEvents radAccept As System.Windows.Forms.RadioButton
    Friend WithEvents radDecline As System.Windows.Forms.RadioButton
    Friend WithEvents pnlFolder As System.Windows.Forms.Panel
    Friend WithEvents lblFolderBody As System.Windows.Forms.Label
    Friend WithEvents txtFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents pnlTasks As System.Windows.Forms.Panel
    Friend WithEvents lblTasksBody As System.Windows.Forms.Label
    Friend WithEvents clbTasks As System.Windows.Forms.CheckedListBox
    Friend WithEvents pnlStart As System.Windows.Forms.Panel
    Friend WithEvents lblStartBody As System.Windows.Forms.Label
    Friend WithEvents txtStartMenu As System.Windows.Forms.TextBox
    Friend WithEvents pnlInstall As System.Windows.Forms.Panel
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents progInstall As System.Windows.Forms.ProgressBar
    Friend WithEvents pnlComplete As System.Windows.Forms.Panel
    Friend WithEvents lblCompleteTitle As System.Windows.Forms.Label
    Friend WithEvents lblCompleteBody As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents fbd As System.Windows.Forms.FolderBrowserDialog
End Class
