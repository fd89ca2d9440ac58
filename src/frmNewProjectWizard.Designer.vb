<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewProjectWizard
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
        Me.WizardNewProject = New Divelements.WizardFramework.Wizard
        Me.Introduction = New Divelements.WizardFramework.IntroductionPage
        Me.txtWizardProjectName = New System.Windows.Forms.TextBox
        Me.Finish = New Divelements.WizardFramework.FinishPage
        Me.WizardNewProject.SuspendLayout()
        Me.Introduction.SuspendLayout()
        Me.SuspendLayout()
        '
        'WizardNewProject
        '
        Me.WizardNewProject.BannerImage = My.Resources.Resources.xHelpMarkup_WizardBannerImage
        Me.WizardNewProject.Controls.Add(Me.Introduction)
        Me.WizardNewProject.Controls.Add(Me.Finish)
        Me.WizardNewProject.HelpText = "&Help test"
        Me.WizardNewProject.Location = New System.Drawing.Point(0, 0)
        Me.WizardNewProject.MarginImage = My.Resources.Resources.xHelpMarkup_WizardNewProject
        Me.WizardNewProject.Name = "WizardNewProject"
        Me.WizardNewProject.SelectedPage = Me.Introduction
        Me.WizardNewProject.Size = New System.Drawing.Size(525, 382)
        Me.WizardNewProject.TabIndex = 0
        '
        'Introduction
        '
        Me.Introduction.Controls.Add(Me.txtWizardProjectName)
        Me.Introduction.IntroductionText = "Please enter a short name for your new help project: "
        Me.Introduction.Location = New System.Drawing.Point(177, 66)
        Me.Introduction.Name = "Introduction"
        Me.Introduction.NextPage = Me.Finish
        Me.Introduction.Size = New System.Drawing.Size(335, 256)
        Me.Introduction.TabIndex = 1004
        Me.Introduction.Text = "xHelpMarkup - Project Wizard (1)"
        '
        'txtWizardProjectName
        '
        Me.txtWizardProjectName.Location = New System.Drawing.Point(0, 36)
        Me.txtWizardProjectName.Name = "txtWizardProjectName"
        Me.txtWizardProjectName.Size = New System.Drawing.Size(252, 20)
        Me.txtWizardProjectName.TabIndex = 0
        '
        'Finish
        '
        Me.Finish.FinishText = "You have successfully created a new help project."
        Me.Finish.Location = New System.Drawing.Point(177, 66)
        Me.Finish.Name = "Finish"
        Me.Finish.PreviousPage = Me.Introduction
        Me.Finish.Size = New System.Drawing.Size(335, 256)
        Me.Finish.TabIndex = 1006
        Me.Finish.Text = "xHelpMarkup - Project Wizard (2)"
        '
        'frmNewProjectWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(525, 382)
        Me.Controls.Add(Me.WizardNewProject)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewProjectWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NewProjectWizard"
        Me.WizardNewProject.ResumeLayout(False)
        Me.Introduction.ResumeLayout(False)
        Me.Introduction.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardNewProject As Divelements.WizardFramework.Wizard
    Friend WithEvents Introduction As Divelements.WizardFramework.IntroductionPage
    Friend WithEvents Finish As Divelements.WizardFramework.FinishPage
    Friend WithEvents txtWizardProjectName As System.Windows.Forms.TextBox
End Class
