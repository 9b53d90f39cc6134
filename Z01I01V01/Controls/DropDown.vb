Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Namespace Controls

    ''' <summary>
    ''' 区分マスタのコード一覧を選ぶドロップダウン。Value は選択中のコード（未選択は ""）。
    ''' </summary>
    Public Class DropDown
        Inherits ComboBox
        Implements IControlEx

        Public Property GuideText As String
        Public Property Group As GroupKey
        Public Property CanCustomilze As Boolean
        Public Property IsRequired As Boolean
        Public Property FocusColor As Color
        Public Property BgColor As Color

        ''' <summary>コード一覧を取る区分名</summary>
        Public Property KBN_NAME As String

        Public ReadOnly Property Id As String Implements IControlEx.Id
            Get
                Return Name
            End Get
        End Property

        ''' <summary>
        ''' An unselected or unbound list has a Nothing SelectedValue, which is reported as "". No
        ''' selection therefore reads the same as the blank row added by SetItems_SysCodSort.
        ''' </summary>
        Public Property Value As Object Implements IControlEx.Value
            Get
                If SelectedValue Is Nothing Then
                    Return String.Empty
                End If
                Return SelectedValue.ToString()
            End Get
            Set(ByVal value As Object)
                ' CStr(Nothing) compares equal to "" in VB. Nothing, "" and any value set before
                ' binding all clear the selection, and "" selects index -1 rather than a blank
                ' first row.
                If DataSource IsNot Nothing AndAlso CStr(value) <> String.Empty Then
                    SelectedValue = CStr(value)
                Else
                    SelectedIndex = -1
                End If
            End Set
        End Property

        ''' <summary>
        ''' KBN_NAME のコード一覧を設定する（値：コード、表示：名称）
        ''' </summary>
        Public Sub SetItems()
            Bind(T070CodMst.GetCodeList(KBN_NAME), "code_nm")
        End Sub

        ''' <summary>
        ''' KBN_NAME のコード一覧をマスタの並び順で設定する（値：コード、表示：略称）
        ''' </summary>
        ''' <param name="argAddBlank">先頭に空の行を加えるか</param>
        ''' <param name="argBlankText">空の行の表示</param>
        Public Sub SetItems_SysCodSort(ByVal argAddBlank As Boolean, ByVal argBlankText As String)
            Dim table As DataTable = T070CodMst.GetCodeListSort(KBN_NAME)
            If argAddBlank Then
                ' The blank row is built from the same table, so it has every column. The columns
                ' other than the two set here stay DBNull.
                Dim blank As DataRow = table.NewRow()
                blank("code_no") = String.Empty
                blank("code_ryaku_nm") = argBlankText
                table.Rows.InsertAt(blank, 0)
            End If
            Bind(table, "code_ryaku_nm")
        End Sub

        Private Sub Bind(ByVal table As DataTable, ByVal textColumn As String)
            ' Both members are set before DataSource, so the list binds once with the display and
            ' value columns already known.
            DisplayMember = textColumn
            ValueMember = "code_no"
            DataSource = table
        End Sub

    End Class

End Namespace
