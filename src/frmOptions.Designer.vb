<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.chkSaveOnExit = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.grpOptionsAppLogging = New System.Windows.Forms.GroupBox
        Me.cmdShowErrorLog = New System.Windows.Forms.Button
        Me.chkListEnvironmentVariables = New System.Windows.Forms.CheckBox
        Me.lblAppLog = New System.Windows.Forms.Label
        Me.cboApplicationLogLevel = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.grpStartOptions = New System.Windows.Forms.GroupBox
        Me.chkShowWelcomeDialog = New System.Windows.Forms.CheckBox
        Me.grpAppProperties = New System.Windows.Forms.GroupBox
        Me.chkExtendedUser = New System.Windows.Forms.CheckBox
        Me.chkCheckInternetConnectionAtStart = New System.Windows.Forms.CheckBox
        Me.grpOptionsAppLayout = New System.Windows.Forms.GroupBox
        Me.chkShowTaskPaneAtStart = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.grpOptionsProject = New System.Windows.Forms.GroupBox
        Me.btnBaseFolder = New System.Windows.Forms.Button
        Me.lblOptionsBaseFolder = New System.Windows.Forms.Label
        Me.txtBaseFolder = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.grpSettingsXsl = New System.Windows.Forms.GroupBox
        Me.btnTemplateBaseFolder = New System.Windows.Forms.Button
        Me.txtTemplateBaseFolder = New System.Windows.Forms.TextBox
        Me.lblTemplateBaseFolder = New System.Windows.Forms.Label
        Me.gprSettingsXml = New System.Windows.Forms.GroupBox
        Me.btnSettingsXmlSchema = New System.Windows.Forms.Button
        Me.txtSettingsSchemaFile = New System.Windows.Forms.TextBox
        Me.lblSettingsXml = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.txtSearchString = New System.Windows.Forms.TextBox
        Me.cboHelpPaneMethod = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpOptionsAppLogging.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.grpStartOptions.SuspendLayout()
        Me.grpAppProperties.SuspendLayout()
        Me.grpOptionsAppLayout.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.grpOptionsProject.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.grpSettingsXsl.SuspendLayout()
        Me.gprSettingsXml.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(318, 296)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(399, 296)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(480, 296)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 2
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'chkSaveOnExit
        '
        Me.chkSaveOnExit.AutoSize = True
        Me.chkSaveOnExit.Location = New System.Drawing.Point(12, 296)
        Me.chkSaveOnExit.Name = "chkSaveOnExit"
        Me.chkSaveOnExit.Size = New System.Drawing.Size(178, 17)
        Me.chkSaveOnExit.TabIndex = 3
        Me.chkSaveOnExit.Text = "Save settings on application exit"
        Me.chkSaveOnExit.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(547, 261)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.grpOptionsAppLogging)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(539, 235)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Logging"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'grpOptionsAppLogging
        '
        Me.grpOptionsAppLogging.Controls.Add(Me.cmdShowErrorLog)
        Me.grpOptionsAppLogging.Controls.Add(Me.chkListEnvironmentVariables)
        Me.grpOptionsAppLogging.Controls.Add(Me.lblAppLog)
        Me.grpOptionsAppLogging.Controls.Add(Me.cboApplicationLogLevel)
        Me.grpOptionsAppLogging.Location = New System.Drawing.Point(15, 23)
        Me.grpOptionsAppLogging.Name = "grpOptionsAppLogging"
        Me.grpOptionsAppLogging.Size = New System.Drawing.Size(236, 193)
        Me.grpOptionsAppLogging.TabIndex = 1
        Me.grpOptionsAppLogging.TabStop = False
        Me.grpOptionsAppLogging.Text = "Logging Application"
        '
        'cmdShowErrorLog
        '
        Me.cmdShowErrorLog.Location = New System.Drawing.Point(9, 158)
        Me.cmdShowErrorLog.Name = "cmdShowErrorLog"
        Me.cmdShowErrorLog.Size = New System.Drawing.Size(215, 24)
        Me.cmdShowErrorLog.TabIndex = 3
        Me.cmdShowErrorLog.Text = "Show Error Log"
        Me.cmdShowErrorLog.UseVisualStyleBackColor = True
        '
        'chkListEnvironmentVariables
        '
        Me.chkListEnvironmentVariables.AutoSize = True
        Me.chkListEnvironmentVariables.Location = New System.Drawing.Point(9, 28)
        Me.chkListEnvironmentVariables.Name = "chkListEnvironmentVariables"
        Me.chkListEnvironmentVariables.Size = New System.Drawing.Size(161, 17)
        Me.chkListEnvironmentVariables.TabIndex = 2
        Me.chkListEnvironmentVariables.Text = "List all environment variables"
        Me.chkListEnvironmentVariables.UseVisualStyleBackColor = True
        '
        'lblAppLog
        '
        Me.lblAppLog.AutoSize = True
        Me.lblAppLog.Location = New System.Drawing.Point(6, 58)
        Me.lblAppLog.Name = "lblAppLog"
        Me.lblAppLog.Size = New System.Drawing.Size(142, 13)
        Me.lblAppLog.TabIndex = 1
        Me.lblAppLog.Text = "Logging level for this session"
        '
        'cboApplicationLogLevel
        '
        Me.cboApplicationLogLevel.FormattingEnabled = True
        Me.cboApplicationLogLevel.Items.AddRange(New Object() {"Off", "Error", "Warning", "Information", "Verbose"})
        Me.cboApplicationLogLevel.Location = New System.Drawing.Point(9, 74)
        Me.cboApplicationLogLevel.Name = "cboApplicationLogLevel"
        Me.cboApplicationLogLevel.Size = New System.Drawing.Size(215, 21)
        Me.cboApplicationLogLevel.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.grpStartOptions)
        Me.TabPage2.Controls.Add(Me.grpAppProperties)
        Me.TabPage2.Controls.Add(Me.grpOptionsAppLayout)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(539, 235)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Application"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'grpStartOptions
        '
        Me.grpStartOptions.Controls.Add(Me.chkShowWelcomeDialog)
        Me.grpStartOptions.Location = New System.Drawing.Point(19, 121)
        Me.grpStartOptions.Name = "grpStartOptions"
        Me.grpStartOptions.Size = New System.Drawing.Size(236, 85)
        Me.grpStartOptions.TabIndex = 3
        Me.grpStartOptions.TabStop = False
        Me.grpStartOptions.Text = "Start Options"
        '
        'chkShowWelcomeDialog
        '
        Me.chkShowWelcomeDialog.AutoSize = True
        Me.chkShowWelcomeDialog.Checked = True
        Me.chkShowWelcomeDialog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowWelcomeDialog.Location = New System.Drawing.Point(12, 19)
        Me.chkShowWelcomeDialog.Name = "chkShowWelcomeDialog"
        Me.chkShowWelcomeDialog.Size = New System.Drawing.Size(134, 17)
        Me.chkShowWelcomeDialog.TabIndex = 0
        Me.chkShowWelcomeDialog.Text = "Show Welcome Dialog"
        Me.chkShowWelcomeDialog.UseVisualStyleBackColor = True
        '
        'grpAppProperties
        '
        Me.grpAppProperties.Controls.Add(Me.chkExtendedUser)
        Me.grpAppProperties.Controls.Add(Me.chkCheckInternetConnectionAtStart)
        Me.grpAppProperties.Location = New System.Drawing.Point(277, 15)
        Me.grpAppProperties.Name = "grpAppProperties"
        Me.grpAppProperties.Size = New System.Drawing.Size(236, 91)
        Me.grpAppProperties.TabIndex = 2
        Me.grpAppProperties.TabStop = False
        Me.grpAppProperties.Text = "Application Properties"
        '
        'chkExtendedUser
        '
        Me.chkExtendedUser.AutoSize = True
        Me.chkExtendedUser.Location = New System.Drawing.Point(20, 42)
        Me.chkExtendedUser.Name = "chkExtendedUser"
        Me.chkExtendedUser.Size = New System.Drawing.Size(138, 17)
        Me.chkExtendedUser.TabIndex = 3
        Me.chkExtendedUser.Text = "Extended User Privilegs"
        Me.chkExtendedUser.UseVisualStyleBackColor = True
        '
        'chkCheckInternetConnectionAtStart
        '
        Me.chkCheckInternetConnectionAtStart.AutoSize = True
        Me.chkCheckInternetConnectionAtStart.Location = New System.Drawing.Point(20, 19)
        Me.chkCheckInternetConnectionAtStart.Name = "chkCheckInternetConnectionAtStart"
        Me.chkCheckInternetConnectionAtStart.Size = New System.Drawing.Size(153, 17)
        Me.chkCheckInternetConnectionAtStart.TabIndex = 2
        Me.chkCheckInternetConnectionAtStart.Text = "Check Internet Connection"
        Me.chkCheckInternetConnectionAtStart.UseVisualStyleBackColor = True
        '
        'grpOptionsAppLayout
        '
        Me.grpOptionsAppLayout.Controls.Add(Me.chkShowTaskPaneAtStart)
        Me.grpOptionsAppLayout.Location = New System.Drawing.Point(19, 15)
        Me.grpOptionsAppLayout.Name = "grpOptionsAppLayout"
        Me.grpOptionsAppLayout.Size = New System.Drawing.Size(236, 91)
        Me.grpOptionsAppLayout.TabIndex = 0
        Me.grpOptionsAppLayout.TabStop = False
        Me.grpOptionsAppLayout.Text = "Application Layout"
        '
        'chkShowTaskPaneAtStart
        '
        Me.chkShowTaskPaneAtStart.AutoSize = True
        Me.chkShowTaskPaneAtStart.Location = New System.Drawing.Point(12, 19)
        Me.chkShowTaskPaneAtStart.Name = "chkShowTaskPaneAtStart"
        Me.chkShowTaskPaneAtStart.Size = New System.Drawing.Size(108, 17)
        Me.chkShowTaskPaneAtStart.TabIndex = 0
        Me.chkShowTaskPaneAtStart.Text = "Show Task Pane"
        Me.chkShowTaskPaneAtStart.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.grpOptionsProject)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(539, 235)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Project"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'grpOptionsProject
        '
        Me.grpOptionsProject.Controls.Add(Me.btnBaseFolder)
        Me.grpOptionsProject.Controls.Add(Me.lblOptionsBaseFolder)
        Me.grpOptionsProject.Controls.Add(Me.txtBaseFolder)
        Me.grpOptionsProject.Location = New System.Drawing.Point(6, 17)
        Me.grpOptionsProject.Name = "grpOptionsProject"
        Me.grpOptionsProject.Size = New System.Drawing.Size(520, 120)
        Me.grpOptionsProject.TabIndex = 1
        Me.grpOptionsProject.TabStop = False
        Me.grpOptionsProject.Text = "Project Settings"
        '
        'btnBaseFolder
        '
        Me.btnBaseFolder.Location = New System.Drawing.Point(485, 19)
        Me.btnBaseFolder.Name = "btnBaseFolder"
        Me.btnBaseFolder.Size = New System.Drawing.Size(29, 20)
        Me.btnBaseFolder.TabIndex = 2
        Me.btnBaseFolder.Text = "..."
        Me.btnBaseFolder.UseVisualStyleBackColor = True
        '
        'lblOptionsBaseFolder
        '
        Me.lblOptionsBaseFolder.AutoSize = True
        Me.lblOptionsBaseFolder.Location = New System.Drawing.Point(6, 22)
        Me.lblOptionsBaseFolder.Name = "lblOptionsBaseFolder"
        Me.lblOptionsBaseFolder.Size = New System.Drawing.Size(63, 13)
        Me.lblOptionsBaseFolder.TabIndex = 1
        Me.lblOptionsBaseFolder.Text = "Base Folder"
        '
        'txtBaseFolder
        '
        Me.txtBaseFolder.Location = New System.Drawing.Point(79, 19)
        Me.txtBaseFolder.Name = "txtBaseFolder"
        Me.txtBaseFolder.Size = New System.Drawing.Size(400, 20)
        Me.txtBaseFolder.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.grpSettingsXsl)
        Me.TabPage4.Controls.Add(Me.gprSettingsXml)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(539, 235)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "XML"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'grpSettingsXsl
        '
        Me.grpSettingsXsl.Controls.Add(Me.btnTemplateBaseFolder)
        Me.grpSettingsXsl.Controls.Add(Me.txtTemplateBaseFolder)
        Me.grpSettingsXsl.Controls.Add(Me.lblTemplateBaseFolder)
        Me.grpSettingsXsl.Location = New System.Drawing.Point(6, 119)
        Me.grpSettingsXsl.Name = "grpSettingsXsl"
        Me.grpSettingsXsl.Size = New System.Drawing.Size(519, 91)
        Me.grpSettingsXsl.TabIndex = 1
        Me.grpSettingsXsl.TabStop = False
        Me.grpSettingsXsl.Text = "XSL Settings"
        '
        'btnTemplateBaseFolder
        '
        Me.btnTemplateBaseFolder.Location = New System.Drawing.Point(485, 24)
        Me.btnTemplateBaseFolder.Name = "btnTemplateBaseFolder"
        Me.btnTemplateBaseFolder.Size = New System.Drawing.Size(29, 20)
        Me.btnTemplateBaseFolder.TabIndex = 4
        Me.btnTemplateBaseFolder.Text = "..."
        Me.btnTemplateBaseFolder.UseVisualStyleBackColor = True
        '
        'txtTemplateBaseFolder
        '
        Me.txtTemplateBaseFolder.Location = New System.Drawing.Point(122, 24)
        Me.txtTemplateBaseFolder.Name = "txtTemplateBaseFolder"
        Me.txtTemplateBaseFolder.Size = New System.Drawing.Size(356, 20)
        Me.txtTemplateBaseFolder.TabIndex = 3
        '
        'lblTemplateBaseFolder
        '
        Me.lblTemplateBaseFolder.AutoSize = True
        Me.lblTemplateBaseFolder.Location = New System.Drawing.Point(6, 27)
        Me.lblTemplateBaseFolder.Name = "lblTemplateBaseFolder"
        Me.lblTemplateBaseFolder.Size = New System.Drawing.Size(110, 13)
        Me.lblTemplateBaseFolder.TabIndex = 2
        Me.lblTemplateBaseFolder.Text = "Template Base Folder"
        '
        'gprSettingsXml
        '
        Me.gprSettingsXml.Controls.Add(Me.btnSettingsXmlSchema)
        Me.gprSettingsXml.Controls.Add(Me.txtSettingsSchemaFile)
        Me.gprSettingsXml.Controls.Add(Me.lblSettingsXml)
        Me.gprSettingsXml.Location = New System.Drawing.Point(6, 17)
        Me.gprSettingsXml.Name = "gprSettingsXml"
        Me.gprSettingsXml.Size = New System.Drawing.Size(520, 76)
        Me.gprSettingsXml.TabIndex = 0
        Me.gprSettingsXml.TabStop = False
        Me.gprSettingsXml.Text = "XML Settings"
        '
        'btnSettingsXmlSchema
        '
        Me.btnSettingsXmlSchema.Location = New System.Drawing.Point(485, 19)
        Me.btnSettingsXmlSchema.Name = "btnSettingsXmlSchema"
        Me.btnSettingsXmlSchema.Size = New System.Drawing.Size(29, 20)
        Me.btnSettingsXmlSchema.TabIndex = 3
        Me.btnSettingsXmlSchema.Text = "..."
        Me.btnSettingsXmlSchema.UseVisualStyleBackColor = True
        '
        'txtSettingsSchemaFile
        '
        Me.txtSettingsSchemaFile.Location = New System.Drawing.Point(79, 19)
        Me.txtSettingsSchemaFile.Name = "txtSettingsSchemaFile"
        Me.txtSettingsSchemaFile.Size = New System.Drawing.Size(400, 20)
        Me.txtSettingsSchemaFile.TabIndex = 1
        '
        'lblSettingsXml
        '
        Me.lblSettingsXml.AutoSize = True
        Me.lblSettingsXml.Location = New System.Drawing.Point(6, 22)
        Me.lblSettingsXml.Name = "lblSettingsXml"
        Me.lblSettingsXml.Size = New System.Drawing.Size(71, 13)
        Me.lblSettingsXml.TabIndex = 0
        Me.lblSettingsXml.Text = "XSD Schema"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtSearchString)
        Me.TabPage5.Controls.Add(Me.cboHelpPaneMethod)
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(539, 235)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Labs"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtSearchString
        '
        Me.txtSearchString.Location = New System.Drawing.Point(17, 58)
        Me.txtSearchString.Name = "txtSearchString"
        Me.txtSearchString.Size = New System.Drawing.Size(214, 20)
        Me.txtSearchString.TabIndex = 2
        Me.txtSearchString.Text = "Drucker"
        '
        'cboHelpPaneMethod
        '
        Me.cboHelpPaneMethod.FormattingEnabled = True
        Me.cboHelpPaneMethod.Items.AddRange(New Object() {"DisplayContents", "DisplayTask", "DisplaySearchResults"})
        Me.cboHelpPaneMethod.Location = New System.Drawing.Point(17, 22)
        Me.cboHelpPaneMethod.Name = "cboHelpPaneMethod"
        Me.cboHelpPaneMethod.Size = New System.Drawing.Size(214, 21)
        Me.cboHelpPaneMethod.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(269, 17)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(174, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 345)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.chkSaveOnExit)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.Text = "Form1"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.grpOptionsAppLogging.ResumeLayout(False)
        Me.grpOptionsAppLogging.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.grpStartOptions.ResumeLayout(False)
        Me.grpStartOptions.PerformLayout()
        Me.grpAppProperties.ResumeLayout(False)
        Me.grpAppProperties.PerformLayout()
        Me.grpOptionsAppLayout.ResumeLayout(False)
        Me.grpOptionsAppLayout.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.grpOptionsProject.ResumeLayout(False)
        Me.grpOptionsProject.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.grpSettingsXsl.ResumeLayout(False)
        Me.grpSettingsXsl.PerformLayout()
        Me.gprSettingsXml.ResumeLayout(False)
        Me.gprSettingsXml.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents chkSaveOnExit As System.Windows.Forms.CheckBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents grpOptionsAppLogging As System.Windows.Forms.GroupBox
    Friend WithEvents lblAppLog As System.Windows.Forms.Label
    Friend WithEvents cboApplicationLogLevel As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents grpAppProperties As System.Windows.Forms.GroupBox
    Friend WithEvents chkCheckInternetConnectionAtStart As System.Windows.Forms.CheckBox
    Friend WithEvents grpOptionsAppLayout As System.Windows.Forms.GroupBox
    Friend WithEvents chkShowTaskPaneAtStart As System.Windows.Forms.CheckBox
    Friend WithEvents chkListEnvironmentVariables As System.Windows.Forms.CheckBox
    Friend WithEvents chkExtendedUser As System.Windows.Forms.CheckBox
    Friend WithEvents cmdShowErrorLog As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents grpOptionsProject As System.Windows.Forms.GroupBox
    Friend WithEvents btnBaseFolder As System.Windows.Forms.Button
    Friend WithEvents lblOptionsBaseFolder As System.Windows.Forms.Label
    Friend WithEvents txtBaseFolder As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents grpStartOptions As System.Windows.Forms.GroupBox
    Friend WithEvents chkShowWelcomeDialog As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents gprSettingsXml As System.Windows.Forms.GroupBox
    Friend WithEvents lblSettingsXml As System.Windows.Forms.Label
    Friend WithEvents btnSettingsXmlSchema As System.Windows.Forms.Button
    Friend WithEvents txtSettingsSchemaFile As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents cboHelpPaneMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtSearchString As System.Windows.Forms.TextBox
    Friend WithEvents grpSettingsXsl As System.Windows.Forms.GroupBox
    Friend WithEvents lblTemplateBaseFolder As System.Windows.Forms.Label
    Friend WithEvents btnTemplateBaseFolder As System.Windows.Forms.Button
    Friend WithEvents txtTemplateBaseFolder As System.Windows.Forms.TextBox
End Class
