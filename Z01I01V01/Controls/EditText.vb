Imports System.ComponentModel

Namespace Controls

    ''' <summary>
    ''' テキスト入力。Value は入力中の文字列。
    ''' </summary>
    Public Class EditText
        Inherits TextBox
        Implements IControlEx, ISupportInitialize

        Public Property GuideText As String
        Public Property Group As GroupKey
        Public Property CanCustomilze As Boolean
        Public Property IsRequired As Boolean
        Public Property FocusColor As Color
        Public Property BgColor As Color
        Public Property HighLightText As Boolean
        Public Property LinkLabelControl As Control
        ''' <summary>
        ''' Format and AllowSpace are only stored in this class, and nothing here applies them to
        ''' Text.
        ''' </summary>
        Public Property Format As String
        Public Property AllowSpace As Boolean

        Public ReadOnly Property Id As String Implements IControlEx.Id
            Get
                Return Name
            End Get
        End Property

        ''' <summary>
        ''' Value is the raw Text, neither trimmed nor formatted, so typed spaces come back as
        ''' entered. EditNumber and EditDate inherit this unchanged.
        ''' </summary>
        Public Property Value As Object Implements IControlEx.Value
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                ' CStr(Nothing) is Nothing, which a TextBox stores as an empty string.
                Text = CStr(value)
            End Set
        End Property

        ''' <summary>
        ''' These empty ISupportInitialize members let designer code call BeginInit and EndInit. No
        ''' property change is deferred between the two calls.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>数値入力</summary>
    Public Class EditNumber
        Inherits EditText
    End Class

    ''' <summary>日付入力</summary>
    Public Class EditDate
        Inherits EditText
    End Class

    ''' <summary>
    ''' マスク付きテキスト入力。Value はマスクを含む表示中の文字列。
    ''' </summary>
    Public Class MaskedEditText
        Inherits MaskedTextBox
        Implements IControlEx

        Public Property GuideText As String
        Public Property Group As GroupKey
        Public Property CanCustomilze As Boolean
        Public Property IsRequired As Boolean
        Public Property FocusColor As Color
        Public Property BgColor As Color
        Public Property HighLightText As Boolean

        Public ReadOnly Property Id As String Implements IControlEx.Id
            Get
                Return Name
            End Get
        End Property

        ''' <summary>
        ''' Value reads and writes Text, so whether it includes literals depends on TextMaskFormat.
        ''' Under the default TextMaskFormat it includes them.
        ''' </summary>
        Public Property Value As Object Implements IControlEx.Value
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = CStr(value)
            End Set
        End Property

    End Class

End Namespace
