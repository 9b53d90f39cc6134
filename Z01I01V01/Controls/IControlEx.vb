Namespace Controls

    ''' <summary>
    ''' 入力コントロール共通インターフェース。Id はコントロール名、Value はその時点の値。
    ''' </summary>
    Public Interface IControlEx
        ReadOnly Property Id As String
        Property Value As Object
    End Interface

    ''' <summary>
    ''' コントロールのグループ区分（デザイナが設定する）
    ''' </summary>
    Public Enum GroupKey As Short
        None = 0
    End Enum

End Namespace
