' Stand-in for the AP help compiler of the Windows AIK, which can't be had here. It takes the switches
' that xHelpMarkup's Compiler and Decompiler dialog passes:
'   -p project file  -o help file (default: the project file's name with .h1s)  compile
'   -u help file     -d output folder                                           decompile
'   -l log file (ANSI) or -n log file (Unicode); -q -e -w -i message switches
' Compiling packs the files of the project file's folder into the help file (a zip archive);
' decompiling unpacks such a file into the output folder. The log gets a line for each step.
Imports System.IO
Imports System.IO.Compression
Imports System.Text

Module HelpCompiler

    Private ReadOnly Log As New List(Of String)

    Function Main(ByVal args() As String) As Integer
        Dim switches As New Dictionary(Of String, String)
        Dim i As Integer = 0
        While i < args.Length
            Dim name As String = args(i).ToLowerInvariant()
            If {"-p", "-o", "-l", "-n", "-u", "-d"}.Contains(name) AndAlso i + 1 < args.Length Then
                switches(name) = args(i + 1)
                i += 2
            Else
                switches(name) = ""
                i += 1
            End If
        End While
        Log.Add("Switches: " & String.Join(" ", args))

        Dim exitCode As Integer = 0
        Try
            If switches.ContainsKey("-u") Then
                Decompile(switches("-u"), If(switches.ContainsKey("-d"), switches("-d"), Directory.GetCurrentDirectory()))
            ElseIf switches.ContainsKey("-p") Then
                Dim sProject As String = Path.GetFullPath(switches("-p"))
                Dim sOutput As String = If(switches.ContainsKey("-o"), switches("-o"), Path.ChangeExtension(sProject, ".h1s"))
                Compile(sProject, Path.GetFullPath(sOutput), switches)
            Else
                Throw New ArgumentException("neither -p (compile) nor -u (decompile) was given")
            End If
            Log.Add("Done.")
        Catch ex As Exception
            Log.Add("Error: " & ex.Message)
            exitCode = 1
        End Try

        If Not switches.ContainsKey("-q") Then Log.ForEach(AddressOf Console.WriteLine)
        If switches.ContainsKey("-l") Then File.WriteAllLines(switches("-l"), Log, Encoding.Default)
        If switches.ContainsKey("-n") Then File.WriteAllLines(switches("-n"), Log, Encoding.Unicode)
        Return exitCode
    End Function

    Private Sub Compile(ByVal sProject As String, ByVal sOutput As String, ByVal switches As Dictionary(Of String, String))
        If Not File.Exists(sProject) Then Throw New FileNotFoundException("project file not found: " & sProject)
        Dim sFolder As String = Path.GetDirectoryName(sProject)
        Dim skip As New List(Of String) From {sOutput}
        For Each key As String In {"-l", "-n"}
            If switches.ContainsKey(key) Then skip.Add(Path.GetFullPath(switches(key)))
        Next
        If File.Exists(sOutput) Then File.Delete(sOutput)
        Using archive As ZipArchive = ZipFile.Open(sOutput, ZipArchiveMode.Create)
            For Each sFile As String In Directory.GetFiles(sFolder, "*", SearchOption.AllDirectories)
                If skip.Contains(sFile) Then Continue For
                archive.CreateEntryFromFile(sFile, sFile.Substring(sFolder.Length + 1).Replace("\"c, "/"c))
                Log.Add("Read: " & sFile)
            Next
        End Using
        Log.Add("Wrote: " & sOutput)
    End Sub

    Private Sub Decompile(ByVal sHelpFile As String, ByVal sFolder As String)
        If Not File.Exists(sHelpFile) Then Throw New FileNotFoundException("help file not found: " & sHelpFile)
        Log.Add("Read: " & sHelpFile)
        Using archive As ZipArchive = ZipFile.OpenRead(sHelpFile)
            For Each entry As ZipArchiveEntry In archive.Entries
                Dim sTarget As String = Path.Combine(sFolder, entry.FullName)
                Directory.CreateDirectory(Path.GetDirectoryName(sTarget))
                entry.ExtractToFile(sTarget, True)
                Log.Add("Wrote: " & sTarget)
            Next
        End Using
    End Sub

End Module
