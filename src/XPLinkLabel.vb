''' <summary>
''' A task pane link: its image, then its text, in ColorNormal, switching to ColorHover while the
''' mouse is over it. A click raises the label's Click.
''' </summary>
Public Class XPLinkLabel
    Inherits Label

    ''' <summary>
    ''' The colour of the text while the mouse is away; the constructor and the ColorNormal setter
    ''' write it to ForeColor at once, and OnMouseLeave puts it back.
    ''' </summary>
    Private m_ColorNormal As Color = SystemColors.HotTrack
    Private m_ColorHover As Color = SystemColors.ControlDark

    Public Sub New()
        Me.Cursor = Cursors.Hand
        Me.ForeColor = m_ColorNormal
    End Sub

    Public Property ColorNormal() As Color
        Get
            Return m_ColorNormal
        End Get
        Set(ByVal value As Color)
            m_ColorNormal = value
            Me.ForeColor = value
        End Set
    End Property

    Public Property ColorHover() As Color
        Get
            Return m_ColorHover
        End Get
        Set(ByVal value As Color)
            ' Only stored: a new hover colour shows from the next OnMouseEnter, even if the mouse
            ' is over the label at the time it is set.
            m_ColorHover = value
        End Set
    End Property

    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        Me.ForeColor = m_ColorHover
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        Me.ForeColor = m_ColorNormal
    End Sub

    ''' <summary>
    ''' A set image is drawn 16 by 16 at the left edge, centred: for a Height of 24 its top is (24 -
    ''' 16) \ 2 = 4. The text then starts at x = 20, leaving a 4-pixel gap. ImageAlign and TextAlign
    ''' play no part here.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim iTextLeft As Integer = 0
        If Me.Image IsNot Nothing Then
            e.Graphics.DrawImage(Me.Image, 0, (Me.Height - 16) \ 2, 16, 16)
            iTextLeft = 20
        End If
        TextRenderer.DrawText(e.Graphics, Me.Text, Me.Font, New Rectangle(iTextLeft, 0, Me.Width - iTextLeft, Me.Height), Me.ForeColor, _
                              TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
    End Sub

End Class
