' Stand-in for the VbPowerPack controls library (TaskPane, TaskFrame, BlendFill, FolderViewer), which no
' package registry serves. Only the members that xHelpMarkup's forms use are here.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Windows.Forms

Public Enum TaskFrameCornerStyle
    Sharp
    Rectangle
End Enum

Public Enum BlendStyle
    Horizontal
    Vertical
End Enum

''' <summary>
''' A two-colour gradient, the fill of a task frame's caption.
''' </summary>
Public Class BlendFill
    Public Style As BlendStyle
    Public StartColor As Color
    Public FinishColor As Color

    Public Sub New(ByVal style As BlendStyle, ByVal startColor As Color, ByVal finishColor As Color)
        Me.Style = style
        Me.StartColor = startColor
        Me.FinishColor = finishColor
    End Sub

    Public Function GetBrush(ByVal rect As Rectangle) As Brush
        Dim mode As LinearGradientMode = If(Style = BlendStyle.Horizontal, LinearGradientMode.Horizontal, LinearGradientMode.Vertical)
        Return New LinearGradientBrush(rect, StartColor, FinishColor, mode)
    End Function
End Class

''' <summary>
''' A panel of links; its TaskPane draws the caption bar above it from Text, CaptionBlend and
''' CaptionHighlightColor.
''' </summary>
Public Class TaskFrame
    Inherits Panel

    Public Const CaptionHeight As Integer = 22
    Private m_Blend As New BlendFill(BlendStyle.Horizontal, SystemColors.Window, SystemColors.Control)
    Private m_Highlight As Color = SystemColors.ActiveCaption

    Public Property CaptionBlend() As BlendFill
        Get
            Return m_Blend
        End Get
        Set(ByVal value As BlendFill)
            m_Blend = value
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Set
    End Property

    Public Property CaptionHighlightColor() As Color
        Get
            Return m_Highlight
        End Get
        Set(ByVal value As Color)
            m_Highlight = value
            If Parent IsNot Nothing Then Parent.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        If Parent IsNot Nothing Then Parent.Invalidate()
    End Sub
End Class

''' <summary>
''' A scrolling panel holding task frames; it draws each frame's caption bar just above the frame.
''' </summary>
Public Class TaskPane
    Inherits Panel

    Private m_CornerStyle As TaskFrameCornerStyle

    Public Sub New()
        AutoScroll = True
        ResizeRedraw = True
    End Sub

    Public Property CornerStyle() As TaskFrameCornerStyle
        Get
            Return m_CornerStyle
        End Get
        Set(ByVal value As TaskFrameCornerStyle)
            m_CornerStyle = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each c As Control In Controls
            Dim frame As TaskFrame = TryCast(c, TaskFrame)
            If frame Is Nothing OrElse Not frame.Visible Then Continue For
            Dim caption As New Rectangle(frame.Left, frame.Top - TaskFrame.CaptionHeight, frame.Width, TaskFrame.CaptionHeight)
            Using b As Brush = frame.CaptionBlend.GetBrush(caption)
                e.Graphics.FillRectangle(b, caption)
            End Using
            TextRenderer.DrawText(e.Graphics, frame.Text, frame.Font, caption, frame.CaptionHighlightColor,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            If m_CornerStyle = TaskFrameCornerStyle.Rectangle Then
                Dim outline As Rectangle = Rectangle.Union(caption, frame.Bounds)
                outline.Inflate(1, 1)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, outline)
            End If
        Next
    End Sub

    Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
        MyBase.OnControlAdded(e)
        Invalidate()
    End Sub
End Class

Public Class FolderViewerEventArgs
    Inherits EventArgs
End Class

''' <summary>
''' A tree of the folder RootPath and every folder below it. CurrentFolder is the full path of the
''' selected folder; a click on a node selects it and raises NodeClicked.
''' </summary>
Public Class FolderViewer
    Inherits TreeView

    Private m_RootPath As String

    Public Event NodeClicked(ByVal sender As Object, ByVal e As FolderViewerEventArgs)

    Public Property RootPath() As String
        Get
            Return m_RootPath
        End Get
        Set(ByVal value As String)
            m_RootPath = value
            Nodes.Clear()
            Dim root As TreeNode = AddFolder(Nodes, value)
            root.Text = value
            root.Expand()
            SelectedNode = root
        End Set
    End Property

    Public Property CurrentFolder() As String
        Get
            If SelectedNode Is Nothing Then Return m_RootPath
            Return CStr(SelectedNode.Tag)
        End Get
        Set(ByVal value As String)
            Dim node As TreeNode = FindFolder(Nodes, value)
            If node IsNot Nothing Then SelectedNode = node
        End Set
    End Property

    Private Function AddFolder(ByVal parent As TreeNodeCollection, ByVal sPath As String) As TreeNode
        Dim node As TreeNode = parent.Add(Path.GetFileName(sPath))
        node.Tag = sPath
        For Each sub_ As String In Directory.GetDirectories(sPath)
            AddFolder(node.Nodes, sub_)
        Next
        Return node
    End Function

    Private Function FindFolder(ByVal nodes As TreeNodeCollection, ByVal sPath As String) As TreeNode
        For Each node As TreeNode In nodes
            If String.Equals(CStr(node.Tag), sPath, StringComparison.OrdinalIgnoreCase) Then Return node
            Dim found As TreeNode = FindFolder(node.Nodes, sPath)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Protected Overrides Sub OnNodeMouseClick(ByVal e As TreeNodeMouseClickEventArgs)
        MyBase.OnNodeMouseClick(e)
        SelectedNode = e.Node
        RaiseEvent NodeClicked(Me, New FolderViewerEventArgs())
    End Sub
End Class
