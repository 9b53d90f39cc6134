Imports System.ComponentModel

Namespace Controls

    ''' <summary>
    ''' ラジオボタン。Value はチェック状態。
    ''' </summary>
    Public Class RadioButtonEx
        Inherits RadioButton
        Implements IControlEx

        Public Property GuideText As String
        Public Property Group As GroupKey
        Public Property CanCustomilze As Boolean

        ''' <summary>
        ''' Id is the control's designer Name.
        ''' </summary>
        Public ReadOnly Property Id As String Implements IControlEx.Id
            Get
                Return Name
            End Get
        End Property

        ''' <summary>
        ''' The getter returns a boxed Boolean. The setter goes through CBool, so Nothing gives
        ''' False, a nonzero number or "True" gives True, and text that is not a Boolean throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property Value As Object Implements IControlEx.Value
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = CBool(value)
            End Set
        End Property

    End Class

    ''' <summary>
    ''' チェックボックス。Value はチェック状態。
    ''' </summary>
    Public Class CheckBoxEx
        Inherits CheckBox
        Implements IControlEx

        Public Property GuideText As String
        Public Property Group As GroupKey
        Public Property CanCustomilze As Boolean

        Public ReadOnly Property Id As String Implements IControlEx.Id
            Get
                Return Name
            End Get
        End Property

        ''' <summary>
        ''' This uses the same conversion as RadioButtonEx.Value, so a CheckBoxEx can be cleared
        ''' through the interface by setting False.
        ''' </summary>
        Public Property Value As Object Implements IControlEx.Value
            Get
                Return Checked
            End Get
            Set(ByVal value As Object)
                Checked = CBool(value)
            End Set
        End Property

    End Class

    ''' <summary>
    ''' ラベル。Value は表示文字列。
    ''' </summary>
    Public Class LabelEx
        Inherits Label
        Implements IControlEx, ISupportInitialize

        Public Property GuideText As String
        Public Property Group As GroupKey

        Public ReadOnly Property Id As String Implements IControlEx.Id
            Get
                Return Name
            End Get
        End Property

        ''' <summary>
        ''' CStr(Nothing) is Nothing, which a Label stores as an empty Text, so clearing the label
        ''' through Value leaves it blank.
        ''' </summary>
        Public Property Value As Object Implements IControlEx.Value
            Get
                Return Text
            End Get
            Set(ByVal value As Object)
                Text = CStr(value)
            End Set
        End Property

        ''' <summary>
        ''' BeginInit and EndInit do nothing. They exist so that designer code bracketing
        ''' initialisation can call them, and no change is deferred between the two calls.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>
    ''' 機能ボタン。Value はボタンに持たせる値。
    ''' </summary>
    Public Class FunctionButton
        Inherits Button
        Implements IControlEx, ISupportInitialize

        Public Property GuideText As String
        Public Property Group As GroupKey
        Public Property CanCustomilze As Boolean
        ''' <summary>
        ''' Assembly, Method and Parameter are only stored here, and nothing in this class reads
        ''' them.
        ''' </summary>
        Public Property Assembly As String
        Public Property Method As String
        Public Property Parameter As String

        Public ReadOnly Property Id As String Implements IControlEx.Id
            Get
                Return Name
            End Get
        End Property

        ''' <summary>
        ''' Value is plain storage, with no link to Text or to any other state of the button.
        ''' </summary>
        Public Property Value As Object Implements IControlEx.Value

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
