<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWelcome
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpOpenProject = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lstProjectName = New System.Windows.Forms.ListBox
        Me.optOpenExistingProject = New System.Windows.Forms.RadioButton
        Me.chkShowWelcomeDialog = New System.Windows.Forms.CheckBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpNewProject = New System.Windows.Forms.GroupBox
        Me.lblName = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.optNewProjectWizard = New System.Windows.Forms.RadioButton
        Me.picBoxNewProject = New System.Windows.Forms.PictureBox
        Me.optNewProject = New System.Windows.Forms.RadioButton
        Me.FolderBrowserDialogProject = New System.Windows.Forms.FolderBrowserDialog
        Me.grpOpenProject.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNewProject.SuspendLayout()
        CType(Me.picBoxNewProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpOpenProject
        '
        Me.grpOpenProject.Controls.Add(Me.PictureBox1)
        Me.grpOpenProject.Controls.Add(Me.lstProjectName)
        Me.grpOpenProject.Controls.Add(Me.optOpenExistingProject)
        Me.grpOpenProject.Location = New System.Drawing.Point(13, 84)
        Me.grpOpenProject.Name = "grpOpenProject"
        Me.grpOpenProject.Size = New System.Drawing.Size(353, 162)
        Me.grpOpenProject.TabIndex = 0
        Me.grpOpenProject.TabStop = False
        Me.grpOpenProject.Text = "Open Project"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.xHelpMarkup_Project_Open
        Me.PictureBox1.Location = New System.Drawing.Point(6, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'lstProjectName
        '
        Me.lstProjectName.FormattingEnabled = True
        Me.lstProjectName.Location = New System.Drawing.Point(28, 44)
        Me.lstProjectName.Name = "lstProjectName"
        Me.lstProjectName.ScrollAlwaysVisible = True
        Me.lstProjectName.Size = New System.Drawing.Size(316, 108)
        Me.lstProjectName.TabIndex = 2
        '
        'optOpenExistingProject
        '
        Me.optOpenExistingProject.AutoSize = True
        Me.optOpenExistingProject.Checked = True
        Me.optOpenExistingProject.Location = New System.Drawing.Point(28, 19)
        Me.optOpenExistingProject.Name = "optOpenExistingProject"
        Me.optOpenExistingProject.Size = New System.Drawing.Size(139, 17)
        Me.optOpenExistingProject.TabIndex = 1
        Me.optOpenExistingProject.TabStop = True
        Me.optOpenExistingProject.Text = "Open an existing project"
        Me.optOpenExistingProject.UseVisualStyleBackColor = True
        '
        'chkShowWelcomeDialog
        '
        Me.chkShowWelcomeDialog.AutoSize = True
        Me.chkShowWelcomeDialog.Checked = True
        Me.chkShowWelcomeDialog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowWelcomeDialog.Location = New System.Drawing.Point(13, 258)
        Me.chkShowWelcomeDialog.Name = "chkShowWelcomeDialog"
        Me.chkShowWelcomeDialog.Size = New System.Drawing.Size(132, 17)
        Me.chkShowWelcomeDialog.TabIndex = 1
        Me.chkShowWelcomeDialog.Text = "Show this dialog again"
        Me.chkShowWelcomeDialog.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(195, 252)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(78, 26)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(279, 252)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(78, 26)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'grpNewProject
        '
        Me.grpNewProject.Controls.Add(Me.lblName)
        Me.grpNewProject.Controls.Add(Me.txtName)
        Me.grpNewProject.Controls.Add(Me.optNewProjectWizard)
        Me.grpNewProject.Controls.Add(Me.picBoxNewProject)
        Me.grpNewProject.Controls.Add(Me.optNewProject)
        Me.grpNewProject.Location = New System.Drawing.Point(13, 12)
        Me.grpNewProject.Name = "grpNewProject"
        Me.grpNewProject.Size = New System.Drawing.Size(353, 66)
        Me.grpNewProject.TabIndex = 4
        Me.grpNewProject.TabStop = False
        Me.grpNewProject.Text = "New Project"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(188, 21)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 4
        Me.lblName.Text = "Name:"
        Me.lblName.Visible = False
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(231, 16)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(113, 20)
        Me.txtName.TabIndex = 3
        Me.txtName.Visible = False
        '
        'optNewProjectWizard
        '
        Me.optNewProjectWizard.AutoSize = True
        Me.optNewProjectWizard.Location = New System.Drawing.Point(28, 42)
        Me.optNewProjectWizard.Name = "optNewProjectWizard"
        Me.optNewProjectWizard.Size = New System.Drawing.Size(241, 17)
        Me.optNewProjectWizard.TabIndex = 2
        Me.optNewProjectWizard.Text = "Create a new project using the Project Wizard"
        Me.optNewProjectWizard.UseVisualStyleBackColor = True
        '
        'picBoxNewProject
        '
        Me.picBoxNewProject.Image = My.Resources.Resources.xHelpMarkup_Project_New
        Me.picBoxNewProject.Location = New System.Drawing.Point(6, 19)
        Me.picBoxNewProject.Name = "picBoxNewProject"
        Me.picBoxNewProject.Size = New System.Drawing.Size(16, 16)
        Me.picBoxNewProject.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBoxNewProject.TabIndex = 1
        Me.picBoxNewProject.TabStop = False
        '
        'optNewProject
        '
        Me.optNewProject.AutoSize = True
        Me.optNewProject.Location = New System.Drawing.Point(28, 19)
        Me.optNewProject.Name = "optNewProject"
        Me.optNewProject.Size = New System.Drawing.Size(154, 17)
        Me.optNewProject.TabIndex = 0
        Me.optNewProject.Text = "Create a new empty project"
        Me.optNewProject.UseVisualStyleBackColor = True
        '
        'frmWelcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(376, 290)
        Me.Controls.Add(Me.grpNewProject)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.chkShowWelcomeDialog)
        Me.Controls.Add(Me.grpOpenProject)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWelcome"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "xHelpMarkup - Welcome"
        Me.grpOpenProject.ResumeLayout(False)
        Me.grpOpenProject.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpNewProject.ResumeLayout(False)
        Me.grpNewProject.PerformLayout()
        CType(Me.picBoxNewProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpOpenProject As System.Windows.Forms.GroupBox
    Friend WithEvents lstProjectName As System.Windows.Forms.ListBox
    Friend WithEvents optOpenExistingProject As System.Windows.Forms.RadioButton
    Friend WithEvents chkShowWelcomeDialog As System.Windows.Forms.CheckBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents grpNewProject As System.Windows.Forms.GroupBox
    Friend WithEvents picBoxNewProject As System.Windows.Forms.PictureBox
    Friend WithEvents optNewProject As System.Windows.Forms.RadioButton
    Friend WithEvents optNewProjectWizard As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FolderBrowserDialogProject As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox

End Class
