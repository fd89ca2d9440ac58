Option Strict On
Option Explicit On
Imports System.ComponentModel

''' <summary>
''' About box filled from the assembly's metadata at load time; OK closes it and the link label
''' opens its own text.
''' </summary>
Public NotInheritable Class frmAbout


    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        el.WriteToErrorLog("frmAbout_Load", "", TraceLevel.Info.ToString)

        Dim ApplicationTitle As String
        ' Falls back to the assembly name when no title is set.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", ApplicationTitle)
        Me.lblProductName.Text = My.Application.Info.ProductName & String.Format(" {0}.{1}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        Me.lblVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.lblCopyright.Text = My.Application.Info.Copyright & " - " & My.Application.Info.CompanyName
        Me.lblDescription.Text = My.Application.Info.Description

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Only the OK button writes this entry; closing the form another way does not run this
        ' handler.
        el.WriteToErrorLog("frmAbout_Close", "", TraceLevel.Info.ToString)

        Me.Close()

    End Sub

    Private Sub lnkCallaZa_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCallaZa.LinkClicked

        ' The link target is the label's own text, so changing the shown text changes what opens.
        Dim strLink As String = lnkCallaZa.Text

        ' With this setting off, clicking the link does nothing at all.
        If My.Settings.CheckInternetConnectionAtStart = True Then
            ' The link opens only when the connection check passes.
            If (modFunctions.IsConnectionAvailable() = True) Then
                System.Diagnostics.Process.Start(strLink)
            Else
                ' The same message is both logged as a warning and shown to the user, with the
                ' link in quotes.
                el.WriteToErrorLog("Internet Connection is not available for """ & strLink & """", "", TraceLevel.Warning.ToString)
                MessageBox.Show("Internet Connection is not available for """ & strLink & """")
            End If
        End If

    End Sub

End Class
