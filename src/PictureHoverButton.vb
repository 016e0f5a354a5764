''' <summary>
''' The side panel's button: a flat Button that shows its image and text, and while the mouse is
''' over it shows HoverImage, HoverForeColor and HoverColor instead. Selected keeps SelectedColor as
''' its background; clicking a button with a GroupKey selects it and clears Selected on the buttons
''' beside it that share the key.
''' </summary>
Public Class PictureHoverButton
    Inherits Button

    Private m_Border As Boolean
    Private m_GroupKey As String
    Private m_HoverForeColor As Color
    Private m_HoverImage As Image
    Private m_Selected As Boolean
    Private m_SelectedColor As Color
    ' What the hover replaced, put back when the mouse leaves.
    Private m_Hovering As Boolean
    Private m_NormalImage As Image
    Private m_NormalForeColor As Color

    Sub New()
        Me.FlatStyle = Windows.Forms.FlatStyle.Flat
        Me.FlatAppearance.BorderSize = 0
    End Sub

    ''' <summary>
    ''' False draws no border; True draws a one-pixel border in BorderColor.
    ''' </summary>
    Public Property Border() As Boolean
        Get
            Return m_Border
        End Get
        Set(ByVal value As Boolean)
            m_Border = value
            Me.FlatAppearance.BorderSize = If(value, 1, 0)
        End Set
    End Property
    Public Property BorderColor() As Color
        Get
            Return Me.FlatAppearance.BorderColor
        End Get
        Set(ByVal value As Color)
            Me.FlatAppearance.BorderColor = value
        End Set
    End Property
    ''' <summary>
    ''' Empty leaves the flat style's own hover shade.
    ''' </summary>
    Public Property HoverColor() As Color
        Get
            Return Me.FlatAppearance.MouseOverBackColor
        End Get
        Set(ByVal value As Color)
            Me.FlatAppearance.MouseOverBackColor = value
        End Set
    End Property
    ''' <summary>
    ''' Empty keeps ForeColor under the mouse.
    ''' </summary>
    Public Property HoverForeColor() As Color
        Get
            Return m_HoverForeColor
        End Get
        Set(ByVal value As Color)
            m_HoverForeColor = value
        End Set
    End Property
    ''' <summary>
    ''' Nothing keeps Image under the mouse.
    ''' </summary>
    Public Property HoverImage() As Image
        Get
            Return m_HoverImage
        End Get
        Set(ByVal value As Image)
            m_HoverImage = value
        End Set
    End Property
    Public Property GroupKey() As String
        Get
            Return m_GroupKey
        End Get
        Set(ByVal value As String)
            m_GroupKey = value
        End Set
    End Property
    Public Property Selected() As Boolean
        Get
            Return m_Selected
        End Get
        Set(ByVal value As Boolean)
            m_Selected = value
            Me.Invalidate()
        End Set
    End Property
    Public Property SelectedColor() As Color
        Get
            Return m_SelectedColor
        End Get
        Set(ByVal value As Color)
            m_SelectedColor = value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' While Selected the button paints SelectedColor; the colour set here comes back when it is not.
    ''' </summary>
    Public Overrides Property BackColor() As Color
        Get
            If m_Selected Then Return m_SelectedColor
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor = value
        End Set
    End Property

    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        MyBase.OnMouseEnter(e)
        If m_Hovering Then Return
        m_Hovering = True
        m_NormalImage = Me.Image
        m_NormalForeColor = Me.ForeColor
        If m_HoverImage IsNot Nothing Then Me.Image = m_HoverImage
        If Not m_HoverForeColor.IsEmpty Then Me.ForeColor = m_HoverForeColor
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        MyBase.OnMouseLeave(e)
        If Not m_Hovering Then Return
        m_Hovering = False
        Me.Image = m_NormalImage
        Me.ForeColor = m_NormalForeColor
    End Sub

    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        If m_GroupKey IsNot Nothing AndAlso Me.Parent IsNot Nothing Then
            For Each c As Control In Me.Parent.Controls
                If TypeOf c Is PictureHoverButton AndAlso m_GroupKey.Equals(CType(c, PictureHoverButton).GroupKey) Then
                    CType(c, PictureHoverButton).Selected = c Is Me
                End If
            Next
        End If
        MyBase.OnClick(e)
    End Sub
End Class
