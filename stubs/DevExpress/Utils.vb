' Stands in for DevExpress.Utils (appearance, text options, display formats) and
' DevExpress.LookAndFeel, as far as GenePro uses them.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum FormatType
        None
        Numeric
        DateTime
        [Custom]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Class AppearanceOptions
        Friend Owner As AppearanceObject
        Private mUseFont, mUseForeColor, mUseBackColor, mUseTextOptions As Boolean
        Public Property HighPriority As Boolean

        Public Property UseFont As Boolean
            Get
                Return mUseFont
            End Get
            Set(ByVal value As Boolean)
                mUseFont = value : Owner.OnChanged()
            End Set
        End Property

        Public Property UseForeColor As Boolean
            Get
                Return mUseForeColor
            End Get
            Set(ByVal value As Boolean)
                mUseForeColor = value : Owner.OnChanged()
            End Set
        End Property

        Public Property UseBackColor As Boolean
            Get
                Return mUseBackColor
            End Get
            Set(ByVal value As Boolean)
                mUseBackColor = value : Owner.OnChanged()
            End Set
        End Property

        Public Property UseTextOptions As Boolean
            Get
                Return mUseTextOptions
            End Get
            Set(ByVal value As Boolean)
                mUseTextOptions = value : Owner.OnChanged()
            End Set
        End Property
    End Class

    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private mH As HorzAlignment
        Private mV As VertAlignment
        Private mW As WordWrap

        Public Property HAlignment As HorzAlignment
            Get
                Return mH
            End Get
            Set(ByVal value As HorzAlignment)
                mH = value : Owner.OnChanged()
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return mV
            End Get
            Set(ByVal value As VertAlignment)
                mV = value : Owner.OnChanged()
            End Set
        End Property

        Public Property WordWrap As WordWrap
            Get
                Return mW
            End Get
            Set(ByVal value As WordWrap)
                mW = value : Owner.OnChanged()
            End Set
        End Property

        ''' <summary>The content alignment for a WinForms control (Default keeps the fallback).</summary>
        Public Function ToContentAlignment(ByVal fallback As ContentAlignment) As ContentAlignment
            Dim row As Integer = If(mV = VertAlignment.Top, 0, If(mV = VertAlignment.Bottom, 2, If(mV = VertAlignment.Center, 1, -1)))
            Dim col As Integer = If(mH = HorzAlignment.Near, 0, If(mH = HorzAlignment.Far, 2, If(mH = HorzAlignment.Center, 1, -1)))
            Dim f As Integer = CInt(Math.Log(CInt(fallback), 2))
            If row < 0 Then row = f \ 4
            If col < 0 Then col = f Mod 4
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
    End Class

    ''' <summary>Font, colours and text options of a control or a part of it. Changed fires on every change.</summary>
    Public Class AppearanceObject
        Private mFont As Font
        Private mForeColor As Color = Color.Empty
        Private mBackColor As Color = Color.Empty
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Event Changed As EventHandler

        Public Sub New()
            Options.Owner = Me
            TextOptions.Owner = Me
        End Sub

        Public Property Font As Font
            Get
                Return If(mFont, Control.DefaultFont)
            End Get
            Set(ByVal value As Font)
                mFont = value
                Options.UseFont = value IsNot Nothing
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return mForeColor
            End Get
            Set(ByVal value As Color)
                mForeColor = value
                Options.UseForeColor = Not value.IsEmpty
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                Options.UseBackColor = Not value.IsEmpty
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts the used font and colours on a WinForms control.</summary>
        Public Sub ApplyTo(ByVal c As Control)
            If Options.UseFont AndAlso mFont IsNot Nothing Then c.Font = mFont
            If Options.UseForeColor AndAlso Not mForeColor.IsEmpty Then c.ForeColor = mForeColor
            If Options.UseBackColor AndAlso Not mBackColor.IsEmpty Then c.BackColor = mBackColor
        End Sub
    End Class

    ''' <summary>How a value is shown as text.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        ''' <summary>
        ''' FormatType is never read here, so FormatString is applied to any IFormattable value; in
        ''' the library FormatType chooses how FormatString is applied.
        ''' </summary>
        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatString <> "" AndAlso TypeOf value Is IFormattable Then
                Dim fs As String = FormatString
                If fs.Contains("{") Then Return String.Format(fs, value)
                Return DirectCast(value, IFormattable).ToString(fs, Nothing)
            End If
            Return value.ToString
        End Function
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    ''' <summary>Skin settings: stored only, WinForms draws its own look.</summary>
    Public Class UserLookAndFeel
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace
