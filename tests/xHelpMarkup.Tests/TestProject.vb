Imports System.IO
Imports System.Reflection

' The program keeps one project and one logger for all its forms, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points the program's shared project and logger at a fresh folder, and runs the forms' handlers.
''' </summary>
Module TestProject

    Function NewProjectFolder() As String
        Dim sFolder As String = Path.Combine(Path.GetTempPath(), "xhm-" & Guid.NewGuid().ToString("N"), "Project")
        Directory.CreateDirectory(sFolder)
        objProject.CurrentFolder = sFolder
        el.BaseFolder = sFolder
        el.LogLevel = "Verbose"
        Return sFolder
    End Function

    Function LogText(ByVal sFolder As String) As String
        Return File.ReadAllText(Path.Combine(sFolder, "xHelpMarkup.log"))
    End Function

    ''' <summary>
    ''' Calls a form's private event handler, as a click on its control would.
    ''' </summary>
    Sub RunHandler(ByVal target As Object, ByVal sHandler As String, Optional ByVal sender As Object = Nothing)
        target.GetType().GetMethod(sHandler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {If(sender, target), EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Closes the message boxes that the next call shows, so that the call returns; their captions
    ''' are collected in the returned list. Only the newest call's watcher closes them.
    ''' </summary>
    Function DismissMessageBoxes() As List(Of String)
        Dim shown As New List(Of String)
        Dim watcher As Threading.Timer = Nothing
        watcher = New Threading.Timer(Sub()
                                          If watcher IsNot newestWatcher Then Exit Sub
                                          For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                              If f.GetType().Name.Contains("MessageBox") AndAlso f.IsHandleCreated Then
                                                  SyncLock shown
                                                      If Not shown.Contains(f.Text) Then shown.Add(f.Text)
                                                  End SyncLock
                                                  f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                                              End If
                                          Next
                                      End Sub, Nothing, 200, 200)
        newestWatcher = watcher
        Return shown
    End Function

    Private newestWatcher As Threading.Timer

    ''' <summary>
    ''' Presses OK in the next file or folder dialog, as a user would, after typing sFileNames into
    ''' its "File name" box when given.
    ''' </summary>
    Sub AcceptNextDialog(Optional ByVal sFileNames As String = Nothing)
        Dim watcher As Threading.Timer = Nothing
        watcher = New Threading.Timer(Sub()
                                          Dim dialog As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm")
                                          If dialog Is Nothing Then Exit Sub
                                          watcher.Dispose()
                                          dialog.BeginInvoke(New MethodInvoker(Sub()
                                                                                   If sFileNames IsNot Nothing Then dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = sFileNames
                                                                                   dialog.AcceptButton.PerformClick()
                                                                               End Sub))
                                      End Sub, Nothing, 200, 200)
        dialogWatcher = watcher
    End Sub

    Private dialogWatcher As Threading.Timer

End Module
