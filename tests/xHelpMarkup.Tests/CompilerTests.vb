Imports System.IO

''' <summary>
''' Compile and Decompile through frmDeCompiler, with the help compiler stand-in.
''' </summary>
Public Class CompilerTests

    ''' <summary>
    ''' HelpCompiler.exe is looked up beside the test assembly, not on the path.
    ''' </summary>
    Private Shared ReadOnly Compiler As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HelpCompiler.exe")

    ''' <summary>
    ''' The dialog is shown before the compiler path is filled in, so the test's path replaces any
    ''' value the form puts in that box while showing.
    ''' </summary>
    Private Shared Function NewDialog() As frmDeCompiler
        Dim f As New frmDeCompiler()
        f.Show()
        f.txtCompilerPath.Text = Compiler
        Return f
    End Function

    ''' <summary>
    ''' Round trip: compiling packs the project folder into help.h1s. The folder "unpacked" is
    ''' created only after compiling, so it is not inside the archive. The project log must hold the
    ''' quoted -p and -o command followed by -l, and each dialog log box's text must appear in it.
    ''' </summary>
    <Fact>
    Public Sub CompileThenDecompileRunsTheCompilerAndLogsItsOutput()
        Dim sFolder As String = NewProjectFolder()
        File.WriteAllText(Path.Combine(sFolder, "help.h1c"), "<HelpCollection/>")
        File.WriteAllText(Path.Combine(sFolder, "topic.xml"), "<conceptual/>")
        Dim sHelpFile As String = Path.Combine(sFolder, "help.h1s")

        Using f As frmDeCompiler = NewDialog()
            f.txtProjectFile.Text = Path.Combine(sFolder, "help.h1c")
            f.txtHelpFileName.Text = sHelpFile
            RunHandler(f, "btnCompile_Click")
            Assert.Contains("Wrote: " & sHelpFile, f.txtCompilerLog.Text)
            Assert.Contains("Compiler Command: -p """ & f.txtProjectFile.Text & """ -o """ & sHelpFile & """ -l", LogText(sFolder))
            Assert.Contains(f.txtCompilerLog.Text, LogText(sFolder))

            Dim sOut As String = Directory.CreateDirectory(Path.Combine(sFolder, "unpacked")).FullName
            f.txtDecompiledFileName.Text = sHelpFile
            f.txtOutputDirectory.Text = sOut
            RunHandler(f, "btnDecompile_Click")
            Assert.Equal("<conceptual/>", File.ReadAllText(Path.Combine(sOut, "topic.xml")))
            Assert.Contains("Decompiler Command: -u """ & sHelpFile & """ -d """ & sOut & """", LogText(sFolder))
            Assert.Contains(f.txtDecompilerLog.Text, LogText(sFolder))
        End Using
    End Sub

    ''' <summary>
    ''' The two ticked boxes must end the logged command line as " -w -i", in that order, with
    ''' nothing after them.
    ''' </summary>
    <Fact>
    Public Sub CompilePassesEveryTickedMessageSwitch()
        Dim sFolder As String = NewProjectFolder()
        File.WriteAllText(Path.Combine(sFolder, "help.h1c"), "<HelpCollection/>")
        Using f As frmDeCompiler = NewDialog()
            f.txtProjectFile.Text = Path.Combine(sFolder, "help.h1c")
            f.chkSuppressWarning.Checked = True
            f.chkSuppressInformation.Checked = True
            RunHandler(f, "btnCompile_Click")
            Assert.Contains(" -w -i" & Environment.NewLine, LogText(sFolder))
        End Using
    End Sub

    ''' <summary>
    ''' A compiler path that points at no file must log the error and no "Compiler Command" line, so
    ''' the compiler is never started.
    ''' </summary>
    <Fact>
    Public Sub MissingCompilerStopsBeforeAnythingRuns()
        Dim sFolder As String = NewProjectFolder()
        Using f As frmDeCompiler = NewDialog()
            f.txtCompilerPath.Text = Path.Combine(sFolder, "none.exe")
            DismissMessageBoxes()
            RunHandler(f, "btnCompile_Click")
            Assert.Contains("Compiler Error: Help Compiler not found", LogText(sFolder))
            Assert.DoesNotContain("Compiler Command", LogText(sFolder))
        End Using
    End Sub

End Class
