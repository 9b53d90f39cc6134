Imports System.Configuration
Imports System.Reflection
Imports Npgsql
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the screen tests: the login is the start's, and the rows of the test login (member 001,
''' PC 001, user 101, as the start and the screens' parameterless constructors set it) are set aside before each test and put back after,
''' and each message box that opens is recorded and answered.
''' </summary>
Public MustInherit Class ScreenTest
    Implements IDisposable

    Protected Const LoginKeys As String = "com_member_id = @member AND com_pc_id = @pc AND login_user_id = @user"
    Private Shared ReadOnly KeyedTables As String() = {"T070PodStg", "T070DaibikiSheetStg", "T070MemberFarPdtDic"}

    Private ReadOnly m_Saved As New Dictionary(Of String, DataTable)
    Private ReadOnly m_Forms As New List(Of Form)
    Private ReadOnly m_Answers As New Queue(Of DialogResult)
    Private WithEvents m_Timer As New Timer With {.Interval = 50}

    ''' <summary>The texts of the message boxes shown, in order.</summary>
    Protected ReadOnly Messages As New List(Of String)

    Protected Sub New()
        Program.SetStartLogin()
        For Each table As String In KeyedTables
            m_Saved(table) = Query("SELECT * FROM " & table & " WHERE " & LoginKeys)
            Execute("DELETE FROM " & table & " WHERE " & LoginKeys)
        Next
        m_Timer.Start()
    End Sub

    ''' <summary>Shows the form as the program does, which loads it.</summary>
    Protected Function Open(Of T As Form)(ByVal form As T) As T
        m_Forms.Add(form)
        form.Show()
        Return form
    End Function

    ''' <summary>The next message boxes are answered with these, then with OK.</summary>
    Protected Sub Answer(ByVal ParamArray answers As DialogResult())
        For Each item As DialogResult In answers
            m_Answers.Enqueue(item)
        Next
    End Sub

    ''' <summary>
    ''' Clicks the control as a user does, shown or hidden in the designer, and returns the
    ''' messages that the click showed.
    ''' </summary>
    Protected Function Click(ByVal target As Control) As String()
        Messages.Clear()
        Try
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
        Return Messages.ToArray()
    End Function

    ''' <summary>Clicks 適用 and checks the one error that it shows and where the focus went.</summary>
    Protected Sub AssertRejected(ByVal submit As Button, ByVal message As String, ByVal focused As Control)
        Assert.Equal({message}, Click(submit))
        Assert.True(focused.Focused, focused.Name & " should have the focus")
    End Sub

    Private Sub AnswerMessageBox(ByVal sender As Object, ByVal e As EventArgs) Handles m_Timer.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If open.GetType().Name = "MessageBoxForm" AndAlso open.Visible Then
                Messages.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)))
                open.DialogResult = If(m_Answers.Count > 0, m_Answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>The live settings row of the test login, or Nothing.</summary>
    Protected Shared Function StoredRow() As DataRow
        Dim rows As DataTable = Query("SELECT * FROM T070PodStg WHERE del_kbn = '0' AND " & LoginKeys)
        Assert.True(rows.Rows.Count <= 1)
        Return If(rows.Rows.Count = 0, Nothing, rows.Rows(0))
    End Function

    Protected Shared Function Query(ByVal sql As String, ByVal ParamArray values As Object()) As DataTable
        Dim result As New DataTable
        Using connection As NpgsqlConnection = Connect(), command As NpgsqlCommand = NewCommand(connection, sql, values),
              reader As NpgsqlDataReader = command.ExecuteReader()
            result.Load(reader)
        End Using
        Return result
    End Function

    ''' <summary>Runs SQL whose values are bound to @p0, @p1, ..., and the test login to @member, @pc and @user.</summary>
    Protected Shared Sub Execute(ByVal sql As String, ByVal ParamArray values As Object())
        Using connection As NpgsqlConnection = Connect(), command As NpgsqlCommand = NewCommand(connection, sql, values)
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Connect() As NpgsqlConnection
        Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Byd.Connection").ConnectionString)
        connection.Open()
        Return connection
    End Function

    Private Shared Function NewCommand(ByVal connection As NpgsqlConnection, ByVal sql As String, ByVal values As Object()) As NpgsqlCommand
        Dim result As New NpgsqlCommand(sql, connection)
        result.Parameters.AddWithValue("member", "001")
        result.Parameters.AddWithValue("pc", "001")
        result.Parameters.AddWithValue("user", "101")
        For index As Integer = 0 To values.Length - 1
            result.Parameters.AddWithValue("p" & index, values(index))
        Next
        Return result
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Timer.Stop()
        For Each form As Form In m_Forms
            form.Dispose()
        Next
        For Each saved As KeyValuePair(Of String, DataTable) In m_Saved
            Execute("DELETE FROM " & saved.Key & " WHERE " & LoginKeys)
            Dim columns As String() = saved.Value.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName).ToArray()
            Dim sql As String = "INSERT INTO " & saved.Key & " (" & String.Join(",", columns) & ") VALUES (" &
                String.Join(",", columns.Select(Function(c, i) "@p" & i)) & ")"
            For Each row As DataRow In saved.Value.Rows
                Execute(sql, row.ItemArray)
            Next
        Next
    End Sub

End Class
