' Stand-in for DevExpress WinForms: DevExpress.Utils (appearance objects, image options, Guard,
' icon helper, description attributes) and DevExpress.Utils.Menu (menu manager interfaces).
Imports System.IO
Imports System.Reflection

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    ''' <summary>Which of the appearance values are in force.</summary>
    Public Class AppearanceOptions
        Private m_useBackColor, m_useBorderColor, m_useFont, m_useForeColor As Boolean
        Public Event Changed As EventHandler

        Public Property UseBackColor As Boolean
            Get
                Return m_useBackColor
            End Get
            Set(value As Boolean)
                m_useBackColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseBorderColor As Boolean
            Get
                Return m_useBorderColor
            End Get
            Set(value As Boolean)
                m_useBorderColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseFont As Boolean
            Get
                Return m_useFont
            End Get
            Set(value As Boolean)
                m_useFont = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseForeColor As Boolean
            Get
                Return m_useForeColor
            End Get
            Set(value As Boolean)
                m_useForeColor = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>Colours and font of a control part; owners listen to Changed and repaint.</summary>
    Public Class AppearanceObject
        Private m_backColor As Color = Color.Empty, m_foreColor As Color = Color.Empty
        Private m_font As Font
        Private ReadOnly m_options As New AppearanceOptions()
        Public Event Changed As EventHandler

        Public Sub New()
            AddHandler m_options.Changed, Sub(s, e) OnChanged()
        End Sub

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property BackColor As Color
            Get
                Return m_backColor
            End Get
            Set(value As Color)
                m_backColor = value : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return m_foreColor
            End Get
            Set(value As Color)
                m_foreColor = value : OnChanged()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return m_font
            End Get
            Set(value As Font)
                m_font = value : OnChanged()
            End Set
        End Property
        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return m_options
            End Get
        End Property

        ''' <summary>Copies the values in force onto a WinForms control.</summary>
        Friend Sub ApplyTo(target As Control)
            If m_font IsNot Nothing Then target.Font = m_font
            If Not m_backColor.IsEmpty Then target.BackColor = m_backColor
            If Not m_foreColor.IsEmpty Then target.ForeColor = m_foreColor
        End Sub

        Friend Function Clone() As AppearanceObject
            Dim c As New AppearanceObject()
            c.m_backColor = m_backColor : c.m_foreColor = m_foreColor : c.m_font = m_font
            c.m_options.UseBackColor = m_options.UseBackColor
            c.m_options.UseBorderColor = m_options.UseBorderColor
            c.m_options.UseFont = m_options.UseFont
            c.m_options.UseForeColor = m_options.UseForeColor
            Return c
        End Function
    End Class

    ''' <summary>Image of a bar item.</summary>
    Public Class ImageOptions
        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default
        Public Property Image As Image
    End Class

    Public NotInheritable Class Guard
        Private Sub New()
        End Sub
        Public Shared Sub ArgumentNotNull(value As Object, name As String)
            If value Is Nothing Then Throw New ArgumentNullException(name)
        End Sub
    End Class

    Public NotInheritable Class ResourceImageHelperCore
        Private Sub New()
        End Sub
        ''' <summary>Loads an icon embedded in the assembly under that name; Nothing when it has none.</summary>
        Public Shared Function CreateIconFromResources(name As String, asm As Assembly) As Icon
            If asm Is Nothing Then Return Nothing
            Dim s As Stream = asm.GetManifestResourceStream(name)
            If s Is Nothing Then Return Nothing
            Using s
                Return New Icon(s)
            End Using
        End Function
    End Class

    <AttributeUsage(AttributeTargets.All)>
    Public Class DXDescriptionAttribute
        Inherits DescriptionAttribute
        Public Sub New(description As String)
            MyBase.New(description)
        End Sub
    End Class

    <AttributeUsage(AttributeTargets.All)>
    Public Class DXCategoryAttribute
        Inherits CategoryAttribute
        Public Sub New(category As String)
            MyBase.New(category)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Menu
    ''' <summary>A manager that supplies popup menus to a control.</summary>
    Public Interface IDXMenuManager
    End Interface

    Public Interface IDXManagerPopupMenu
        ReadOnly Property MenuManager As IDXMenuManager
    End Interface
End Namespace
