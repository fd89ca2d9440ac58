Imports System.Windows.Forms
Public Class frmDeCompiler
    Private Sub frmDeCompiler_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Settings.ExtendedUser = True Then
            grpCompilerLogFileFormat.Enabled = True
        End If
        txtCompilerPath.Text = My.Settings.CompilerFileName
        txtOutputDirectory.Text = objProject.CurrentFolder
        txtLogFileName.Text = My.Computer.FileSystem.CombinePath(objProject.CurrentFolder, "DeCompiler.log")
        prgDeCompiler.Value = 0
        txtCompilerLog.Clear()
        txtDecompilerLog.Clear()
        If objProject.Compiler Then
            Me.Text = "Vista AP Help Compiler"
            TabControl1.SelectedIndex = 0
        End If
        If objProject.DeCompiler Then
            Me.Text = "Vista AP Help Decompiler"
            TabControl1.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' OpenFileDialog1 is shared by every browse handler, so each sets the properties it needs.
    ''' CheckFileExists is False so a new log name can be typed.
    ''' </summary>
    Private Sub btnBrowseLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseLogFile.Click
        With OpenFileDialog1
            .DefaultExt = "log"
            .FileName = "DeCompiler"
            .Filter = "Log Files (*.log)|*.log|All Files (*.*)|*.*"
            .CheckFileExists = False
            .InitialDirectory = objProject.CurrentFolder
            .Title = "Enter Log File Name"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtLogFileName.Text = OpenFileDialog1.FileName
            End If
        End With
    End Sub

    Private Sub btnBrowseHelpProjectFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseHelpProjectFile.Click
        ' FileName is not set here, so the dialog opens with whatever name the previous browse
        ' left in it.
        With OpenFileDialog1
            .DefaultExt = "h1c"
            .Filter = "Help Project File (*.h1c)|*.h1c|All Files (*.*)|*.*"
            .CheckFileExists = True
            .InitialDirectory = objProject.CurrentFolder
            .Title = "Select Help Project File Collection"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtProjectFile.Text = .FileName
            End If
        End With
    End Sub

    ''' <summary>
    ''' The output help file need not exist yet. After a choice, focus moves to the Compile button.
    ''' </summary>
    Private Sub btnBrowseHelpFileName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseHelpFileName.Click
        With OpenFileDialog1
            .DefaultExt = "h1s"
            .FileName = ""
            .Filter = "Help File (*.h1s)|*.h1s|All Files (*.*)|*.*"
            .CheckFileExists = False
            .InitialDirectory = objProject.CurrentFolder
            .Title = "Enter help file name"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtHelpFileName.Text = .FileName
                btnCompile.Select()
            End If
        End With
    End Sub

    Private Sub BrowseExistingHelpFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowseExistingHelpFile.Click
        With OpenFileDialog1
            .DefaultExt = "h1s"
            .FileName = ""
            .Filter = "Help File (*.h1s)|*.h1s|All Files (*.*)|*.*"
            .CheckFileExists = True
            .InitialDirectory = objProject.CurrentFolder
            .Title = "Open existing help file"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtDecompiledFileName.Text = .FileName
            End If
        End With
    End Sub

    Private Sub btnOutputDirectory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOutputDirectory.Click
        FolderBrowserDialog1.Description = "Select the output directory for the extracted help files."
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Personal
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtOutputDirectory.Text = FolderBrowserDialog1.SelectedPath
            btnDecompile.Select()
        End If
    End Sub

    ''' <summary>
    ''' Runs the compiler with the project file and optional output name and log, then shows the log
    ''' and copies it into the shared markup log.
    ''' </summary>
    Private Sub btnCompile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCompile.Click
        Dim CompilerProcess As New System.Diagnostics.Process
        Dim FileStream As IO.FileStream
        Dim FileWriter As IO.StreamWriter
        Dim sCompilerCommand As String

        txtCompilerLog.Clear()
        prgDeCompiler.Value = 0

        ' Each failed check logs an error, shows a message and returns with the progress bar still
        ' at 0 and the tool not started.
        If Not My.Computer.FileSystem.FileExists(txtCompilerPath.Text) Then
            el.WriteToErrorLog("Compiler Error: Help Compiler not found", "", TraceLevel.Error.ToString)
            MessageBox.Show("Compiler Error: Help Compiler not found")
            Exit Sub
        Else
            el.WriteToErrorLog("Compiler: " & txtCompilerPath.Text, "", "Info")
        End If
        If Not My.Computer.FileSystem.FileExists(txtProjectFile.Text) Then
            el.WriteToErrorLog("Compiler Error: Help file not found " & txtProjectFile.Text, "", TraceLevel.Error.ToString)
            MessageBox.Show("Compiler Error: Help file not found " & txtProjectFile.Text)
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor
        ' The progress values 25, 50, 75 and 100 are fixed milestones, not measured progress.
        prgDeCompiler.Value = 25
        ' Example: project C:\p\a.h1c, output C:\p\a.h1s, log C:\p\x.log with ANSI, and quiet mode
        ' gives -p "C:\p\a.h1c" -o "C:\p\a.h1s" -l "C:\p\x.log" -q -e -w -i. The last three are
        ' present because quiet mode also ticks the suppress boxes.
        sCompilerCommand = "-p " & Chr(34) & txtProjectFile.Text & Chr(34)
        If txtHelpFileName.Text <> "" Then sCompilerCommand &= " -o " & Chr(34) & txtHelpFileName.Text & Chr(34)
        ' ANSI selects -l and Unicode selects -n. With an empty log name no log switch is added,
        ' and the read-back later reports the log as missing.
        If txtLogFileName.Text <> "" And radANSI.Checked Then
            sCompilerCommand &= " -l " & Chr(34) & txtLogFileName.Text & Chr(34)
        ElseIf txtLogFileName.Text <> "" And radUnicode.Checked Then
            sCompilerCommand &= " -n " & Chr(34) & txtLogFileName.Text & Chr(34)
        End If
        If chkCompilerQuietMode.Checked Then sCompilerCommand &= " -q"
        If chkSuppressError.Checked Then sCompilerCommand &= " -e"
        If chkSuppressWarning.Checked Then sCompilerCommand &= " -w"
        If chkSuppressInformation.Checked Then sCompilerCommand &= " -i"
        el.WriteToErrorLog("Compiler Command: " & sCompilerCommand, "", "Info")
        CompilerProcess.StartInfo.FileName = txtCompilerPath.Text
        CompilerProcess.StartInfo.Arguments = sCompilerCommand
        ' CreateNoWindow only takes effect when UseShellExecute is False.
        CompilerProcess.StartInfo.UseShellExecute = False
        CompilerProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        CompilerProcess.StartInfo.CreateNoWindow = True
        prgDeCompiler.Value = 50
        ' WaitForExit has no timeout and blocks the UI thread until the tool ends. The exit code
        ' is not read, so the log shown afterwards is the only result.
        CompilerProcess.Start()
        CompilerProcess.WaitForExit()
        prgDeCompiler.Value = 75
        ' Reads the file named in the log box, which the tool wrote only if a log switch was
        ' passed.
        StreamToTextBox(txtCompilerLog, txtLogFileName.Text)
        el.WriteToErrorLog("--------------- Compiler Log Output Start ---------------", "", TraceLevel.Info.ToString)
        ' Append mode creates xHelpMarkup.log if it is missing. The text lands between the start
        ' and end marker lines written through the logger. The writer is closed before its stream
        ' so buffered text is flushed.
        FileStream = New System.IO.FileStream(My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log"), IO.FileMode.Append, IO.FileAccess.Write)
        FileWriter = New System.IO.StreamWriter(FileStream)
        FileWriter.Write(txtCompilerLog.Text)
        FileWriter.Close()
        FileStream.Close()
        el.WriteToErrorLog("--------------- Compiler Log Output End   ---------------", "", "Info")
        prgDeCompiler.Value = 100
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Mirrors the compile handler but passes the help file with -u and the target folder with -d.
    ''' It also requires the output directory to exist.
    ''' </summary>
    Private Sub btnDecompile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDecompile.Click
        Dim fs As IO.FileStream
        Dim sw As IO.StreamWriter
        Dim sDecompilerCommand As String
        Dim DecompilerProcess As New System.Diagnostics.Process

        txtDecompilerLog.Clear()
        prgDeCompiler.Value = 0

        If Not My.Computer.FileSystem.FileExists(txtCompilerPath.Text) Then
            el.WriteToErrorLog("Decompiler Error: Help Compiler not found", "", TraceLevel.Error.ToString)
            MessageBox.Show("Decompiler Error: Help Compiler not found")
            Exit Sub
        Else
            el.WriteToErrorLog("Compiler: " & txtCompilerPath.Text, "", "Info")
        End If
        If Not My.Computer.FileSystem.FileExists(txtDecompiledFileName.Text) Then
            el.WriteToErrorLog("Decompiler Error: Help File not found", "", TraceLevel.Error.ToString)
            MessageBox.Show("Decompiler Error: Help File not found " & txtDecompiledFileName.Text)
            Exit Sub
        End If
        If Not My.Computer.FileSystem.DirectoryExists(txtOutputDirectory.Text) Then
            el.WriteToErrorLog("Decompiler Error: Output directory not found ", "", TraceLevel.Error.ToString)
            MessageBox.Show("Decompiler Error: Output directory not found " & txtOutputDirectory.Text)
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        prgDeCompiler.Value = 25
        ' Example: help file C:\p\a.h1s and folder C:\out give -u "C:\p\a.h1s" -d "C:\out". The
        ' log and suppress switches follow as in compile.
        sDecompilerCommand = "-u " & Chr(34) & txtDecompiledFileName.Text & Chr(34) & " -d " & Chr(34) & txtOutputDirectory.Text & Chr(34)
        If txtLogFileName.Text <> "" And radANSI.Checked Then
            sDecompilerCommand &= " -l " & Chr(34) & txtLogFileName.Text & Chr(34)
        ElseIf txtLogFileName.Text <> "" And radUnicode.Checked Then
            sDecompilerCommand &= " -n " & Chr(34) & txtLogFileName.Text & Chr(34)
        End If
        If chkCompilerQuietMode.Checked Then sDecompilerCommand &= " -q"
        If chkSuppressError.Checked Then sDecompilerCommand &= " -e"
        If chkSuppressWarning.Checked Then sDecompilerCommand &= " -w"
        If chkSuppressInformation.Checked Then sDecompilerCommand &= " -i"
        el.WriteToErrorLog("Decompiler Command: " & sDecompilerCommand, "", TraceLevel.Info.ToString)
        DecompilerProcess.StartInfo.FileName = txtCompilerPath.Text
        DecompilerProcess.StartInfo.Arguments = sDecompilerCommand
        DecompilerProcess.StartInfo.UseShellExecute = False
        DecompilerProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
        DecompilerProcess.StartInfo.CreateNoWindow = True
        prgDeCompiler.Value = 50
        DecompilerProcess.Start()
        DecompilerProcess.WaitForExit()
        prgDeCompiler.Value = 75
        StreamToTextBox(txtDecompilerLog, txtLogFileName.Text)
        el.WriteToErrorLog("--------------- Decompiler Log Output Start ---------------", "", TraceLevel.Info.ToString)
        fs = New System.IO.FileStream(My.Computer.FileSystem.CombinePath(el.BaseFolder, "xHelpMarkup.log"), IO.FileMode.Append, IO.FileAccess.Write)
        sw = New System.IO.StreamWriter(fs)
        sw.Write(txtDecompilerLog.Text)
        sw.Close()
        fs.Close()
        el.WriteToErrorLog("--------------- Decompiler Log Output End   ---------------", "", "Info")
        prgDeCompiler.Value = 100
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Accepts any Control and replaces its Text with the whole file read at once. If the file is
    ''' missing, it logs a warning with the name as the second argument, shows a message and leaves
    ''' the control as the caller cleared it.
    ''' </summary>
    Private Sub StreamToTextBox(ByVal c As Control, ByVal sFileName As String)
        If Not My.Computer.FileSystem.FileExists(sFileName) Then
            el.WriteToErrorLog("De-/Compiler log file not existing: ", sFileName, TraceLevel.Warning.ToString)
            MessageBox.Show("De-/Compiler log file not existing: " & sFileName)
            Exit Sub
        End If
        c.Text = My.Computer.FileSystem.ReadAllText(sFileName)
    End Sub

    ''' <summary>
    ''' Clicking any tab resets the progress bar so a finished run's 100 does not carry over.
    ''' </summary>
    Private Sub tabCompiler_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabCompile.Click
        prgDeCompiler.Value = 0
    End Sub

    Private Sub tabSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabSettings.Click
        prgDeCompiler.Value = 0
    End Sub

    Private Sub tabDecompile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabDecompile.Click
        prgDeCompiler.Value = 0
    End Sub

    ''' <summary>
    ''' Checking quiet mode ticks and locks all three suppress boxes. Unchecking it clears and
    ''' unlocks them, so choices made before quiet mode are lost.
    ''' </summary>
    Private Sub chkCompilerQuietMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCompilerQuietMode.CheckedChanged
        chkSuppressError.Checked = chkCompilerQuietMode.Checked
        chkSuppressInformation.Checked = chkCompilerQuietMode.Checked
        chkSuppressWarning.Checked = chkCompilerQuietMode.Checked
        chkSuppressError.Enabled = Not chkCompilerQuietMode.Checked
        chkSuppressInformation.Enabled = Not chkCompilerQuietMode.Checked
        chkSuppressWarning.Enabled = Not chkCompilerQuietMode.Checked
    End Sub

    ''' <summary>
    ''' The chosen path is stored in My.Settings at once and used as the default on the next load.
    ''' The dialog starts in a fixed folder.
    ''' </summary>
    Private Sub btnBrowseCompiler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseCompiler.Click
        With OpenFileDialog1
            .DefaultExt = "exe"
            .Filter = "Executables (*.exe)|*.exe|All Files (*.*)|*.*"
            .CheckFileExists = True
            .InitialDirectory = "C:\Program Files\Windows AIK\SDKs\Help and Support\AP Help Compiler\X86\"
            .Title = "Select help compiler file name"
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                txtCompilerPath.Text = .FileName
                My.Settings.CompilerFileName = txtCompilerPath.Text
            End If
        End With
    End Sub

End Class
