' Stand-in for DevExpress WinForms: DevExpress.XtraEditors (BaseEdit, TextEdit, DateEdit, TimeEdit,
' ToggleSwitch, LabelControl, XtraForm, XtraMessageBox), .Controls (editor buttons, border styles,
' InvalidValue event data) and .Repository (the editors' Properties objects). Built on WinForms controls.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>An editor: a Control hosting one WinForms editor that holds the value.</summary>
    Public Class BaseEdit
        Inherits Control

        Private ReadOnly m_properties As RepositoryItem
        Private ReadOnly m_editor As Control
        Private m_errorText As String = ""
        Private m_editValue As Object

        Public Event EditValueChanged As EventHandler
        Public Event InvalidValue As EventHandler(Of InvalidValueExceptionEventArgs)

        Public Sub New()
            m_properties = CreateRepositoryItem()
            m_properties.OwnerEdit = Me
            m_editor = CreateEditor()
            If m_editor IsNot Nothing Then
                m_editor.Dock = DockStyle.Fill
                AddHandler m_editor.KeyPress, Sub(s, e) OnKeyPress(e)
                AddHandler m_editor.KeyDown, AddressOf OnEditorKeyDown
                AddHandler m_editor.KeyUp, Sub(s, e) OnKeyUp(e)
                Controls.Add(m_editor)
            End If
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 20)
            End Get
        End Property

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem()
        End Function

        ''' <summary>The hosted WinForms editor; Nothing for a self-drawn editor.</summary>
        Protected Overridable Function CreateEditor() As Control
            Return Nothing
        End Function

        Protected ReadOnly Property Editor As Control
            Get
                Return m_editor
            End Get
        End Property

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return m_properties
            End Get
        End Property

        Public Overridable Property EditValue As Object
            Get
                Return m_editValue
            End Get
            Set(value As Object)
                If Object.Equals(m_editValue, value) Then Return
                m_editValue = value
                RaiseEditValueChanged()
            End Set
        End Property

        Protected Sub RaiseEditValueChanged()
            OnEditValueChanged(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        Public Overrides Property Text As String
            Get
                If m_editor Is Nothing Then Return MyBase.Text
                Return m_editor.Text
            End Get
            Set(value As String)
                If m_editor Is Nothing Then MyBase.Text = value Else m_editor.Text = value
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return m_properties.ReadOnly
            End Get
            Set(value As Boolean)
                m_properties.ReadOnly = value
            End Set
        End Property

        ''' <summary>Enter moves the focus to the next control.</summary>
        Public Property EnterMoveNextControl As Boolean

        Public Property ErrorText As String
            Get
                Return m_errorText
            End Get
            Set(value As String)
                m_errorText = If(value, "")
                Invalidate()
            End Set
        End Property

        ''' <summary>Validates the value now: Validating, then InvalidValue when it was refused.</summary>
        Public Function DoValidate() As Boolean
            Dim ce As New CancelEventArgs()
            OnValidating(ce)
            If ce.Cancel Then
                Dim ie As New InvalidValueExceptionEventArgs("Invalid value", EditValue)
                RaiseEvent InvalidValue(Me, ie)
                ErrorText = ie.ErrorText
                Return False
            End If
            ErrorText = ""
            OnValidated(EventArgs.Empty)
            Return True
        End Function

        ''' <summary>Applies the Properties object (appearance, read-only) to the hosted editor.</summary>
        Protected Friend Overridable Sub ApplyProperties()
            If m_editor Is Nothing Then
                Invalidate()
                Return
            End If
            m_properties.Appearance.ApplyTo(m_editor)
            If Not String.IsNullOrEmpty(m_properties.AccessibleName) Then m_editor.AccessibleName = m_properties.AccessibleName
        End Sub

        Private Sub OnEditorKeyDown(sender As Object, e As KeyEventArgs)
            OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.Enter AndAlso EnterMoveNextControl AndAlso Parent IsNot Nothing Then
                Parent.SelectNextControl(Me, True, True, True, True)
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If m_editor IsNot Nothing AndAlso m_editor.CanFocus Then m_editor.Focus()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If m_errorText <> "" Then ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.Red, ButtonBorderStyle.Solid)
        End Sub
    End Class

    ''' <summary>A text box editor; DateEdit and TimeEdit host a DateTimePicker instead.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        Protected Overrides Function CreateEditor() As Control
            Dim t As New TextBox() With {.BorderStyle = BorderStyle.FixedSingle}
            AddHandler t.TextChanged, Sub(s, e)
                                          OnTextChanged(EventArgs.Empty)
                                          RaiseEditValueChanged()
                                      End Sub
            Return t
        End Function

        ''' <summary>A picker for the date and time editors; its changes raise EditValueChanged.</summary>
        Protected Function CreatePicker(format As DateTimePickerFormat) As DateTimePicker
            Dim p As New DateTimePicker() With {.Format = format, .ShowUpDown = (format = DateTimePickerFormat.Time)}
            AddHandler p.ValueChanged, Sub(s, e)
                                           OnTextChanged(EventArgs.Empty)
                                           RaiseEditValueChanged()
                                       End Sub
            Return p
        End Function

        Protected ReadOnly Property Picker As DateTimePicker
            Get
                Return TryCast(Editor, DateTimePicker)
            End Get
        End Property

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                If Picker IsNot Nothing Then Return Picker.Value
                Return Text
            End Get
            Set(value As Object)
                If Picker IsNot Nothing Then
                    If value Is Nothing OrElse TypeOf value Is DBNull Then Return
                    SetPickerValue(Convert.ToDateTime(value))
                Else
                    Text = If(value Is Nothing OrElse TypeOf value Is DBNull, "", value.ToString())
                End If
            End Set
        End Property

        Protected Sub SetPickerValue(value As Date)
            Dim p = Picker
            If value < p.MinDate Then value = p.MinDate
            If value > p.MaxDate Then value = p.MaxDate
            p.Value = value
        End Sub

        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim t = TryCast(Editor, TextBox)
            If t IsNot Nothing Then
                t.ReadOnly = Properties.ReadOnly
                t.PasswordChar = Properties.PasswordChar
            ElseIf Picker IsNot Nothing Then
                Picker.Enabled = Not Properties.ReadOnly
            End If
        End Sub
    End Class

    Public Class DateEdit
        Inherits TextEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function

        Protected Overrides Function CreateEditor() As Control
            Return CreatePicker(DateTimePickerFormat.Short)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Public Property DateTime As Date
            Get
                Return Picker.Value
            End Get
            Set(value As Date)
                SetPickerValue(value)
            End Set
        End Property

        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim max = Properties.MaxValue
            If max > Picker.MinDate AndAlso max <= DateTimePicker.MaximumDateTime Then Picker.MaxDate = max
        End Sub
    End Class

    Public Class TimeEdit
        Inherits TextEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit()
        End Function

        Protected Overrides Function CreateEditor() As Control
            Return CreatePicker(DateTimePickerFormat.Time)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property

        Public Property Time As Date
            Get
                Return Picker.Value
            End Get
            Set(value As Date)
                SetPickerValue(value)
            End Set
        End Property
    End Class

    ''' <summary>An on/off switch drawn by itself; a click or Space flips IsOn and raises Toggled.</summary>
    Public Class ToggleSwitch
        Inherits BaseEdit

        Private m_isOn As Boolean
        Public Event Toggled As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            TabStop = True
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemToggleSwitch()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemToggleSwitch
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemToggleSwitch)
            End Get
        End Property

        Public Property IsOn As Boolean
            Get
                Return m_isOn
            End Get
            Set(value As Boolean)
                If m_isOn = value Then Return
                m_isOn = value
                Invalidate()
                RaiseEvent Toggled(Me, EventArgs.Empty)
                RaiseEditValueChanged()
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return m_isOn
            End Get
            Set(value As Object)
                IsOn = value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso Convert.ToBoolean(value)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Focus()
            If Not [ReadOnly] Then IsOn = Not IsOn
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Space AndAlso Not [ReadOnly] Then IsOn = Not IsOn
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            g.Clear(If(Parent IsNot Nothing, Parent.BackColor, BackColor))
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim h = Math.Max(10, ClientSize.Height - 6)
            Dim track As New Rectangle(2, (ClientSize.Height - h) \ 2, h * 2, h)
            Using b As New SolidBrush(If(m_isOn, Color.FromArgb(0, 120, 215), Color.Silver))
                g.FillEllipse(b, track.X, track.Y, h, h)
                g.FillEllipse(b, track.Right - h, track.Y, h, h)
                g.FillRectangle(b, track.X + h \ 2, track.Y, h, h)
            End Using
            Dim knob As New Rectangle(If(m_isOn, track.Right - h, track.X) + 2, track.Y + 2, h - 4, h - 4)
            g.FillEllipse(Brushes.White, knob)
            Dim caption = If(m_isOn, Properties.OnText, Properties.OffText)
            Dim textRect As New Rectangle(track.Right + 4, 0, Math.Max(0, ClientSize.Width - track.Right - 4), ClientSize.Height)
            Dim flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine
            Select Case Properties.ContentAlignment
                Case HorzAlignment.Center : flags = flags Or TextFormatFlags.HorizontalCenter
                Case HorzAlignment.Far : flags = flags Or TextFormatFlags.Right
            End Select
            TextRenderer.DrawText(g, If(caption, ""), Font, textRect, ForeColor, flags)
            If Focused Then ControlPaint.DrawFocusRectangle(g, ClientRectangle)
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Private ReadOnly m_appearance As New AppearanceObject()

        Public Sub New()
            AutoSize = True
            AddHandler m_appearance.Changed, Sub(s, e) m_appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return m_appearance
            End Get
        End Property
    End Class

    ''' <summary>The form's icon as the designer sets it.</summary>
    Public Class FormIconOptions
        Private ReadOnly m_form As Form
        Private m_icon As Icon
        Friend Sub New(form As Form)
            m_form = form
        End Sub
        Public Property Icon As Icon
            Get
                Return m_icon
            End Get
            Set(value As Icon)
                m_icon = value
                If value IsNot Nothing Then m_form.Icon = value
            End Set
        End Property
    End Class

    Public Class XtraForm
        Inherits Form

        Private ReadOnly m_appearance As New AppearanceObject()
        Private ReadOnly m_iconOptions As FormIconOptions

        Public Sub New()
            m_iconOptions = New FormIconOptions(Me)
            AddHandler m_appearance.Changed, Sub(s, e) m_appearance.ApplyTo(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return m_appearance
            End Get
        End Property

        Public ReadOnly Property IconOptions As FormIconOptions
            Get
                Return m_iconOptions
            End Get
        End Property
    End Class

    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub
        Public Shared Function Show(owner As IWin32Window, text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
    End Enum

    ''' <summary>The glyph kind of an editor button.</summary>
    Public Enum ButtonPredefines
        Glyph = 0
        Combo = 1
        Ellipsis = 2
        Delete = 3
        OK = 4
    End Enum

    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Public Property Kind As ButtonPredefines
    End Class

    Public Class EditorButtonCollection
        Inherits ObjectModel.Collection(Of EditorButton)
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class InvalidValueExceptionEventArgs
        Inherits EventArgs
        Public Sub New(errorText As String, value As Object)
            Me.ErrorText = errorText
            Me.Value = value
        End Sub
        Public Property ErrorText As String
        Public ReadOnly Property Value As Object
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>An editor's settings (Properties); changes are applied to the owning editor at once.</summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly m_appearance As New AppearanceObject()
        Private m_readOnly As Boolean
        Private m_accessibleName As String
        Private m_initCount As Integer
        Private m_owner As BaseEdit

        Public Sub New()
            AddHandler m_appearance.Changed, Sub(s, e) OnChanged()
        End Sub

        Friend Property OwnerEdit As BaseEdit
            Get
                Return m_owner
            End Get
            Set(value As BaseEdit)
                m_owner = value
            End Set
        End Property

        Protected Sub OnChanged()
            If m_initCount = 0 AndAlso m_owner IsNot Nothing Then m_owner.ApplyProperties()
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return m_appearance
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return m_readOnly
            End Get
            Set(value As Boolean)
                m_readOnly = value : OnChanged()
            End Set
        End Property

        Public Property AccessibleName As String
            Get
                Return m_accessibleName
            End Get
            Set(value As String)
                m_accessibleName = value : OnChanged()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            m_initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If m_initCount > 0 Then m_initCount -= 1
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private m_passwordChar As Char
        Public Property PasswordChar As Char
            Get
                Return m_passwordChar
            End Get
            Set(value As Char)
                m_passwordChar = value : OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New EditorButtonCollection()
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Private m_maxValue As Date
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit()
        Public Property MaxValue As Date
            Get
                Return m_maxValue
            End Get
            Set(value As Date)
                m_maxValue = value : OnChanged()
            End Set
        End Property
        Public Property TodayDate As Date
    End Class

    Public Class RepositoryItemToggleSwitch
        Inherits RepositoryItem
        Private m_onText As String = "On", m_offText As String = "Off"
        Private m_alignment As HorzAlignment
        Public Property OnText As String
            Get
                Return m_onText
            End Get
            Set(value As String)
                m_onText = value : OnChanged()
            End Set
        End Property
        Public Property OffText As String
            Get
                Return m_offText
            End Get
            Set(value As String)
                m_offText = value : OnChanged()
            End Set
        End Property
        Public Property ContentAlignment As HorzAlignment
            Get
                Return m_alignment
            End Get
            Set(value As HorzAlignment)
                m_alignment = value : OnChanged()
            End Set
        End Property
    End Class

End Namespace
