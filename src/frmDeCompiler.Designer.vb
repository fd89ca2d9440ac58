<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeCompiler
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeCompiler))
        Me.tsDeCompiler = New System.Windows.Forms.ToolStrip
        Me.ssDeCompiler = New System.Windows.Forms.StatusStrip
        Me.prgDeCompiler = New System.Windows.Forms.ToolStripProgressBar
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabCompile = New System.Windows.Forms.TabPage
        Me.txtCompilerLog = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnBrowseHelpFileName = New System.Windows.Forms.Button
        Me.txtHelpFileName = New System.Windows.Forms.TextBox
        Me.btnCompile = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnBrowseHelpProjectFile = New System.Windows.Forms.Button
        Me.txtProjectFile = New System.Windows.Forms.TextBox
        Me.tabDecompile = New System.Windows.Forms.TabPage
        Me.txtDecompilerLog = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnOutputDirectory = New System.Windows.Forms.Button
        Me.txtOutputDirectory = New System.Windows.Forms.TextBox
        Me.btnDecompile = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnBrowseExistingHelpFile = New System.Windows.Forms.Button
        Me.txtDecompiledFileName = New System.Windows.Forms.TextBox
        Me.tabSettings = New System.Windows.Forms.TabPage
        Me.grpCompilerLogFileFormat = New System.Windows.Forms.GroupBox
        Me.radUnicode = New System.Windows.Forms.RadioButton
        Me.radANSI = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.chkSuppressWarning = New System.Windows.Forms.CheckBox
        Me.chkCompilerQuietMode = New System.Windows.Forms.CheckBox
        Me.chkSuppressError = New System.Windows.Forms.CheckBox
        Me.chkSuppressInformation = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.btnBrowseCompiler = New System.Windows.Forms.Button
        Me.txtCompilerPath = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnBrowseLogFile = New System.Windows.Forms.Button
        Me.txtLogFileName = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ssDeCompiler.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabCompile.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tabDecompile.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tabSettings.SuspendLayout()
        Me.grpCompilerLogFileFormat.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsDeCompiler
        '
        Me.tsDeCompiler.Location = New System.Drawing.Point(0, 0)
        Me.tsDeCompiler.Name = "tsDeCompiler"
        Me.tsDeCompiler.Size = New System.Drawing.Size(587, 25)
        Me.tsDeCompiler.TabIndex = 0
        Me.tsDeCompiler.Text = "ToolStrip1"
        '
        'ssDeCompiler
        '
        Me.ssDeCompiler.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.prgDeCompiler})
        Me.ssDeCompiler.Location = New System.Drawing.Point(0, 382)
        Me.ssDeCompiler.Name = "ssDeCompiler"
        Me.ssDeCompiler.Size = New System.Drawing.Size(587, 22)
        Me.ssDeCompiler.TabIndex = 1
        Me.ssDeCompiler.Text = "StatusStrip1"
        '
        'prgDeCompiler
        '
        Me.prgDeCompiler.AutoToolTip = True
        Me.prgDeCompiler.Name = "prgDeCompiler"
        Me.prgDeCompiler.Size = New System.Drawing.Size(100, 16)
        Me.prgDeCompiler.ToolTipText = "Compiling / Decompiling .."
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabCompile)
        Me.TabControl1.Controls.Add(Me.tabDecompile)
        Me.TabControl1.Controls.Add(Me.tabSettings)
        Me.TabControl1.Location = New System.Drawing.Point(12, 26)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(568, 353)
        Me.TabControl1.TabIndex = 1
        '
        'tabCompile
        '
        Me.tabCompile.BackColor = System.Drawing.SystemColors.Control
        Me.tabCompile.Controls.Add(Me.txtCompilerLog)
        Me.tabCompile.Controls.Add(Me.GroupBox3)
        Me.tabCompile.Controls.Add(Me.btnCompile)
        Me.tabCompile.Controls.Add(Me.GroupBox2)
        Me.tabCompile.Location = New System.Drawing.Point(4, 22)
        Me.tabCompile.Name = "tabCompile"
        Me.tabCompile.Size = New System.Drawing.Size(560, 327)
        Me.tabCompile.TabIndex = 0
        Me.tabCompile.Text = "Compile"
        '
        'txtCompilerLog
        '
        Me.txtCompilerLog.Location = New System.Drawing.Point(10, 126)
        Me.txtCompilerLog.Multiline = True
        Me.txtCompilerLog.Name = "txtCompilerLog"
        Me.txtCompilerLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCompilerLog.Size = New System.Drawing.Size(542, 163)
        Me.txtCompilerLog.TabIndex = 12
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnBrowseHelpFileName)
        Me.GroupBox3.Controls.Add(Me.txtHelpFileName)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Location = New System.Drawing.Point(8, 68)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(543, 47)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Help File"
        '
        'btnBrowseHelpFileName
        '
        Me.btnBrowseHelpFileName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBrowseHelpFileName.Location = New System.Drawing.Point(514, 18)
        Me.btnBrowseHelpFileName.Name = "btnBrowseHelpFileName"
        Me.btnBrowseHelpFileName.Size = New System.Drawing.Size(24, 20)
        Me.btnBrowseHelpFileName.TabIndex = 3
        Me.btnBrowseHelpFileName.Text = "..."
        '
        'txtHelpFileName
        '
        Me.txtHelpFileName.Location = New System.Drawing.Point(8, 19)
        Me.txtHelpFileName.Name = "txtHelpFileName"
        Me.txtHelpFileName.Size = New System.Drawing.Size(500, 20)
        Me.txtHelpFileName.TabIndex = 2
        '
        'btnCompile
        '
        Me.btnCompile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCompile.Location = New System.Drawing.Point(230, 295)
        Me.btnCompile.Name = "btnCompile"
        Me.btnCompile.Size = New System.Drawing.Size(104, 24)
        Me.btnCompile.TabIndex = 4
        Me.btnCompile.Text = "Compile"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnBrowseHelpProjectFile)
        Me.GroupBox2.Controls.Add(Me.txtProjectFile)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox2.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(544, 46)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Help Project File Collection"
        '
        'btnBrowseHelpProjectFile
        '
        Me.btnBrowseHelpProjectFile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBrowseHelpProjectFile.Location = New System.Drawing.Point(514, 19)
        Me.btnBrowseHelpProjectFile.Name = "btnBrowseHelpProjectFile"
        Me.btnBrowseHelpProjectFile.Size = New System.Drawing.Size(24, 20)
        Me.btnBrowseHelpProjectFile.TabIndex = 1
        Me.btnBrowseHelpProjectFile.Text = "..."
        '
        'txtProjectFile
        '
        Me.txtProjectFile.Location = New System.Drawing.Point(8, 19)
        Me.txtProjectFile.Name = "txtProjectFile"
        Me.txtProjectFile.Size = New System.Drawing.Size(500, 20)
        Me.txtProjectFile.TabIndex = 0
        '
        'tabDecompile
        '
        Me.tabDecompile.BackColor = System.Drawing.SystemColors.Control
        Me.tabDecompile.Controls.Add(Me.txtDecompilerLog)
        Me.tabDecompile.Controls.Add(Me.GroupBox7)
        Me.tabDecompile.Controls.Add(Me.btnDecompile)
        Me.tabDecompile.Controls.Add(Me.GroupBox4)
        Me.tabDecompile.Location = New System.Drawing.Point(4, 22)
        Me.tabDecompile.Name = "tabDecompile"
        Me.tabDecompile.Size = New System.Drawing.Size(560, 327)
        Me.tabDecompile.TabIndex = 1
        Me.tabDecompile.Text = "Decompile"
        '
        'txtDecompilerLog
        '
        Me.txtDecompilerLog.Location = New System.Drawing.Point(8, 126)
        Me.txtDecompilerLog.Multiline = True
        Me.txtDecompilerLog.Name = "txtDecompilerLog"
        Me.txtDecompilerLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDecompilerLog.Size = New System.Drawing.Size(542, 163)
        Me.txtDecompilerLog.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnOutputDirectory)
        Me.GroupBox7.Controls.Add(Me.txtOutputDirectory)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox7.Location = New System.Drawing.Point(8, 68)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(543, 47)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Output directory"
        '
        'btnOutputDirectory
        '
        Me.btnOutputDirectory.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnOutputDirectory.Location = New System.Drawing.Point(514, 19)
        Me.btnOutputDirectory.Name = "btnOutputDirectory"
        Me.btnOutputDirectory.Size = New System.Drawing.Size(24, 20)
        Me.btnOutputDirectory.TabIndex = 0
        Me.btnOutputDirectory.Text = "..."
        '
        'txtOutputDirectory
        '
        Me.txtOutputDirectory.Location = New System.Drawing.Point(10, 19)
        Me.txtOutputDirectory.Name = "txtOutputDirectory"
        Me.txtOutputDirectory.Size = New System.Drawing.Size(500, 20)
        Me.txtOutputDirectory.TabIndex = 0
        '
        'btnDecompile
        '
        Me.btnDecompile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDecompile.Location = New System.Drawing.Point(230, 295)
        Me.btnDecompile.Name = "btnDecompile"
        Me.btnDecompile.Size = New System.Drawing.Size(104, 24)
        Me.btnDecompile.TabIndex = 0
        Me.btnDecompile.Text = "Decompile"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnBrowseExistingHelpFile)
        Me.GroupBox4.Controls.Add(Me.txtDecompiledFileName)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox4.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(544, 46)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Existing Help File"
        '
        'btnBrowseExistingHelpFile
        '
        Me.btnBrowseExistingHelpFile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBrowseExistingHelpFile.Location = New System.Drawing.Point(514, 18)
        Me.btnBrowseExistingHelpFile.Name = "btnBrowseExistingHelpFile"
        Me.btnBrowseExistingHelpFile.Size = New System.Drawing.Size(24, 20)
        Me.btnBrowseExistingHelpFile.TabIndex = 1
        Me.btnBrowseExistingHelpFile.Text = "..."
        '
        'txtDecompiledFileName
        '
        Me.txtDecompiledFileName.Location = New System.Drawing.Point(8, 19)
        Me.txtDecompiledFileName.Name = "txtDecompiledFileName"
        Me.txtDecompiledFileName.Size = New System.Drawing.Size(500, 20)
        Me.txtDecompiledFileName.TabIndex = 0
        '
        'tabSettings
        '
        Me.tabSettings.BackColor = System.Drawing.SystemColors.Control
        Me.tabSettings.Controls.Add(Me.grpCompilerLogFileFormat)
        Me.tabSettings.Controls.Add(Me.GroupBox6)
        Me.tabSettings.Controls.Add(Me.GroupBox5)
        Me.tabSettings.Controls.Add(Me.GroupBox1)
        Me.tabSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabSettings.Name = "tabSettings"
        Me.tabSettings.Size = New System.Drawing.Size(560, 327)
        Me.tabSettings.TabIndex = 2
        Me.tabSettings.Text = "Settings"
        '
        'grpCompilerLogFileFormat
        '
        Me.grpCompilerLogFileFormat.Controls.Add(Me.radUnicode)
        Me.grpCompilerLogFileFormat.Controls.Add(Me.radANSI)
        Me.grpCompilerLogFileFormat.Enabled = False
        Me.grpCompilerLogFileFormat.Location = New System.Drawing.Point(291, 130)
        Me.grpCompilerLogFileFormat.Name = "grpCompilerLogFileFormat"
        Me.grpCompilerLogFileFormat.Size = New System.Drawing.Size(260, 110)
        Me.grpCompilerLogFileFormat.TabIndex = 9
        Me.grpCompilerLogFileFormat.TabStop = False
        Me.grpCompilerLogFileFormat.Text = "Compiler Log File Format"
        '
        'radUnicode
        '
        Me.radUnicode.AutoSize = True
        Me.radUnicode.Location = New System.Drawing.Point(14, 40)
        Me.radUnicode.Name = "radUnicode"
        Me.radUnicode.Size = New System.Drawing.Size(86, 17)
        Me.radUnicode.TabIndex = 1
        Me.radUnicode.Text = "Unicode (- n)"
        Me.radUnicode.UseVisualStyleBackColor = True
        '
        'radANSI
        '
        Me.radANSI.AutoSize = True
        Me.radANSI.Checked = True
        Me.radANSI.Location = New System.Drawing.Point(14, 18)
        Me.radANSI.Name = "radANSI"
        Me.radANSI.Size = New System.Drawing.Size(101, 17)
        Me.radANSI.TabIndex = 0
        Me.radANSI.TabStop = True
        Me.radANSI.Text = "ANSI/DBCS (- l)"
        Me.radANSI.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkSuppressWarning)
        Me.GroupBox6.Controls.Add(Me.chkCompilerQuietMode)
        Me.GroupBox6.Controls.Add(Me.chkSuppressError)
        Me.GroupBox6.Controls.Add(Me.chkSuppressInformation)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 130)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(267, 110)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Compiler Log File Options"
        '
        'chkSuppressWarning
        '
        Me.chkSuppressWarning.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSuppressWarning.Location = New System.Drawing.Point(26, 61)
        Me.chkSuppressWarning.Name = "chkSuppressWarning"
        Me.chkSuppressWarning.Size = New System.Drawing.Size(210, 16)
        Me.chkSuppressWarning.TabIndex = 10
        Me.chkSuppressWarning.Text = "Suppress warning messages (- w)"
        '
        'chkCompilerQuietMode
        '
        Me.chkCompilerQuietMode.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkCompilerQuietMode.Location = New System.Drawing.Point(8, 19)
        Me.chkCompilerQuietMode.Name = "chkCompilerQuietMode"
        Me.chkCompilerQuietMode.Size = New System.Drawing.Size(216, 16)
        Me.chkCompilerQuietMode.TabIndex = 9
        Me.chkCompilerQuietMode.Text = "Compiler quiet mode (- q)"
        '
        'chkSuppressError
        '
        Me.chkSuppressError.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSuppressError.Location = New System.Drawing.Point(26, 83)
        Me.chkSuppressError.Name = "chkSuppressError"
        Me.chkSuppressError.Size = New System.Drawing.Size(210, 16)
        Me.chkSuppressError.TabIndex = 8
        Me.chkSuppressError.Text = "Suppress error messages (- e)"
        '
        'chkSuppressInformation
        '
        Me.chkSuppressInformation.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSuppressInformation.Location = New System.Drawing.Point(26, 40)
        Me.chkSuppressInformation.Name = "chkSuppressInformation"
        Me.chkSuppressInformation.Size = New System.Drawing.Size(210, 16)
        Me.chkSuppressInformation.TabIndex = 7
        Me.chkSuppressInformation.Text = "Suppress informational messages (- i )"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnBrowseCompiler)
        Me.GroupBox5.Controls.Add(Me.txtCompilerPath)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox5.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(544, 46)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Help Compiler File Name"
        '
        'btnBrowseCompiler
        '
        Me.btnBrowseCompiler.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBrowseCompiler.Location = New System.Drawing.Point(514, 19)
        Me.btnBrowseCompiler.Name = "btnBrowseCompiler"
        Me.btnBrowseCompiler.Size = New System.Drawing.Size(24, 20)
        Me.btnBrowseCompiler.TabIndex = 0
        Me.btnBrowseCompiler.Text = "..."
        '
        'txtCompilerPath
        '
        Me.txtCompilerPath.Location = New System.Drawing.Point(8, 19)
        Me.txtCompilerPath.Name = "txtCompilerPath"
        Me.txtCompilerPath.Size = New System.Drawing.Size(500, 20)
        Me.txtCompilerPath.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnBrowseLogFile)
        Me.GroupBox1.Controls.Add(Me.txtLogFileName)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Location = New System.Drawing.Point(8, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(544, 47)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Help Compiler Log File Name"
        '
        'btnBrowseLogFile
        '
        Me.btnBrowseLogFile.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnBrowseLogFile.Location = New System.Drawing.Point(514, 19)
        Me.btnBrowseLogFile.Name = "btnBrowseLogFile"
        Me.btnBrowseLogFile.Size = New System.Drawing.Size(24, 20)
        Me.btnBrowseLogFile.TabIndex = 1
        Me.btnBrowseLogFile.Text = "..."
        '
        'txtLogFileName
        '
        Me.txtLogFileName.Location = New System.Drawing.Point(8, 19)
        Me.txtLogFileName.Name = "txtLogFileName"
        Me.txtLogFileName.Size = New System.Drawing.Size(500, 20)
        Me.txtLogFileName.TabIndex = 3
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmDeCompiler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 404)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ssDeCompiler)
        Me.Controls.Add(Me.tsDeCompiler)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDeCompiler"
        Me.Text = "AP Help Compiler / Decompiler"
        Me.ssDeCompiler.ResumeLayout(False)
        Me.ssDeCompiler.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tabCompile.ResumeLayout(False)
        Me.tabCompile.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.tabDecompile.ResumeLayout(False)
        Me.tabDecompile.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tabSettings.ResumeLayout(False)
        Me.grpCompilerLogFileFormat.ResumeLayout(False)
        Me.grpCompilerLogFileFormat.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsDeCompiler As System.Windows.Forms.ToolStrip
    Friend WithEvents ssDeCompiler As System.Windows.Forms.StatusStrip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabCompile As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHelpFileName As System.Windows.Forms.TextBox
    Friend WithEvents btnCompile As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseHelpProjectFile As System.Windows.Forms.Button
    Friend WithEvents txtProjectFile As System.Windows.Forms.TextBox
    Friend WithEvents tabDecompile As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnOutputDirectory As System.Windows.Forms.Button
    Friend WithEvents txtOutputDirectory As System.Windows.Forms.TextBox
    Friend WithEvents btnDecompile As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseExistingHelpFile As System.Windows.Forms.Button
    Friend WithEvents txtDecompiledFileName As System.Windows.Forms.TextBox
    Friend WithEvents tabSettings As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtCompilerLog As System.Windows.Forms.TextBox
    Friend WithEvents txtDecompilerLog As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowseLogFile As System.Windows.Forms.Button
    Friend WithEvents btnBrowseHelpFileName As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnBrowseCompiler As System.Windows.Forms.Button
    Friend WithEvents txtCompilerPath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkCompilerQuietMode As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressError As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressInformation As System.Windows.Forms.CheckBox
    Friend WithEvents chkSuppressWarning As System.Windows.Forms.CheckBox
    Friend WithEvents prgDeCompiler As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents grpCompilerLogFileFormat As System.Windows.Forms.GroupBox
    Friend WithEvents radUnicode As System.Windows.Forms.RadioButton
    Friend WithEvents radANSI As System.Windows.Forms.RadioButton
End Class
