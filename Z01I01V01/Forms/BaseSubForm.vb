Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

Namespace Forms

    ''' <summary>
    ''' 補助画面の基底クラス。読み込み時に Initialize、InitializeForm の順に一度ずつ呼ぶ。
    ''' </summary>
    Public Class BaseSubForm
        Inherits Form

        ''' <summary>入力コントロール（タブオーダー順に登録する）</summary>
        Protected m_Controls As New List(Of IControlEx)

        ''' <summary>
        ''' Initialize and InitializeForm run before MyBase.OnLoad. Handlers of the Load event
        ''' therefore already see the registered controls and the initial screen values.
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Initialize()
            InitializeForm()
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>初期化（入力コントロールの登録）</summary>
        Protected Overridable Sub Initialize()
        End Sub

        ''' <summary>画面項目の初期化</summary>
        Protected Overridable Sub InitializeForm()
        End Sub

        ''' <summary>
        ''' 登録コントロールの値を初期化する。テキストは空、ドロップダウンは先頭、チェックボックスはオフ。
        ''' ラジオボタンはそのまま。
        ''' </summary>
        Protected Sub ClearControlsValue()
            ' EditNumber and EditDate pass the EditText test through inheritance. RadioButtonEx,
            ' LabelEx and FunctionButton fall through every branch and keep their values.
            For Each item As IControlEx In m_Controls
                If TypeOf item Is EditText OrElse TypeOf item Is MaskedEditText Then
                    item.Value = String.Empty
                ElseIf TypeOf item Is DropDown Then
                    Dim list As DropDown = DirectCast(item, DropDown)
                    ' An empty list gets -1, because index 0 would be out of range.
                    list.SelectedIndex = If(list.Items.Count > 0, 0, -1)
                ElseIf TypeOf item Is CheckBoxEx Then
                    item.Value = False
                End If
            Next
        End Sub

        ''' <summary>
        ''' 登録コントロールを順に CheckItem で検査し、最初のエラーでそのコントロールにフォーカスして False を返す。
        ''' </summary>
        Protected Function CheckGroup() As Boolean
            ' The order of m_Controls is the order of checking, so the first failing control in
            ' registration order is the one that gets focus.
            For Each item As IControlEx In m_Controls
                If Not CheckItem(item) Then
                    ' The cast holds for every IControlEx type in these files, since each one
                    ' derives from a Control.
                    DirectCast(item, Control).Focus()
                    Return False
                End If
            Next
            Return True
        End Function

        ''' <summary>項目チェック（画面ごとに上書きする）</summary>
        Protected Overridable Function CheckItem(ByVal argControl As IControlEx) As Boolean
            Return True
        End Function

    End Class

End Namespace
