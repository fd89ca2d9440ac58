' Stand-in for Divelements.WizardFramework, a wizard control library that no package registry serves.
' Only the members that xHelpMarkup's New Project wizard uses are here.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' One step of a wizard. Its text is the title shown in the wizard's banner.
''' </summary>
Public Class WizardPage
    Inherits Panel

    Public Property NextPage As WizardPage
    Public Property PreviousPage As WizardPage

    Public Event BeforeDisplay(ByVal sender As Object, ByVal e As EventArgs)
    Public Event BeforeMoveNext(ByVal sender As Object, ByVal e As CancelEventArgs)

    <Browsable(True)>
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = value
        End Set
    End Property

    Friend Sub RaiseBeforeDisplay()
        RaiseEvent BeforeDisplay(Me, EventArgs.Empty)
    End Sub

    Friend Function RaiseBeforeMoveNext() As Boolean
        Dim e As New CancelEventArgs()
        RaiseEvent BeforeMoveNext(Me, e)
        Return Not e.Cancel
    End Function

    ''' <summary>
    ''' The page's own text, drawn at its top above the page's controls.
    ''' </summary>
    Protected Overridable ReadOnly Property PageText() As String
        Get
            Return ""
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, PageText, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
    End Sub
End Class

Public Class IntroductionPage
    Inherits WizardPage

    Public Property IntroductionText As String = ""

    Protected Overrides ReadOnly Property PageText() As String
        Get
            Return IntroductionText
        End Get
    End Property
End Class

Public Class FinishPage
    Inherits WizardPage

    Public Property FinishText As String = ""

    Protected Overrides ReadOnly Property PageText() As String
        Get
            Return FinishText
        End Get
    End Property
End Class

''' <summary>
''' Shows one page at a time under a banner, beside a margin image, above Back, Next, Finish and
''' Cancel. Next asks the page (BeforeMoveNext) and moves to its NextPage unless cancelled.
''' </summary>
Public Class Wizard
    Inherits Panel

    Private m_SelectedPage As WizardPage
    Private m_BannerImage As Image
    Private m_MarginImage As Image
    Private WithEvents btnBack As New Button With {.Text = "< &Back"}
    Private WithEvents btnNext As New Button With {.Text = "&Next >"}
    Private WithEvents btnFinish As New Button With {.Text = "&Finish"}
    Private WithEvents btnCancel As New Button With {.Text = "Cancel"}

    Public Property HelpText As String

    Public Event Finish(ByVal sender As Object, ByVal e As EventArgs)
    Public Event Cancel(ByVal sender As Object, ByVal e As EventArgs)

    Public Sub New()
        Dock = DockStyle.Fill
        ResizeRedraw = True
        Dim x As Integer = 180
        For Each b As Button In New Button() {btnBack, btnNext, btnFinish, btnCancel}
            b.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
            b.SetBounds(x, 340, 80, 24)
            x += 85
            Controls.Add(b)
        Next
    End Sub

    Public Property BannerImage() As Image
        Get
            Return m_BannerImage
        End Get
        Set(ByVal value As Image)
            m_BannerImage = value
            Invalidate()
        End Set
    End Property

    Public Property MarginImage() As Image
        Get
            Return m_MarginImage
        End Get
        Set(ByVal value As Image)
            m_MarginImage = value
            Invalidate()
        End Set
    End Property

    Public Property SelectedPage() As WizardPage
        Get
            Return m_SelectedPage
        End Get
        Set(ByVal value As WizardPage)
            m_SelectedPage = value
            For Each c As Control In Controls
                If TypeOf c Is WizardPage Then c.Visible = (c Is value)
            Next
            btnBack.Enabled = value.PreviousPage IsNot Nothing
            btnNext.Enabled = value.NextPage IsNot Nothing
            btnFinish.Enabled = value.NextPage Is Nothing
            Invalidate()
            value.RaiseBeforeDisplay()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim banner As New Rectangle(0, 0, Width, 60)
        e.Graphics.FillRectangle(SystemBrushes.Window, banner)
        If m_BannerImage IsNot Nothing Then e.Graphics.DrawImage(m_BannerImage, Width - 60, 4, 52, 52)
        If m_MarginImage IsNot Nothing Then e.Graphics.DrawImage(m_MarginImage, 0, 60, 164, 270)
        If m_SelectedPage IsNot Nothing Then
            Using f As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, m_SelectedPage.Text, f, New Point(12, 22), SystemColors.WindowText)
            End Using
        End If
        e.Graphics.DrawLine(SystemPens.ControlDark, 0, 60, Width, 60)
        e.Graphics.DrawLine(SystemPens.ControlDark, 0, 332, Width, 332)
    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBack.Click
        SelectedPage = m_SelectedPage.PreviousPage
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNext.Click
        If m_SelectedPage.RaiseBeforeMoveNext() Then SelectedPage = m_SelectedPage.NextPage
    End Sub

    Private Sub btnFinish_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFinish.Click
        RaiseEvent Finish(Me, EventArgs.Empty)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        RaiseEvent Cancel(Me, EventArgs.Empty)
    End Sub
End Class
