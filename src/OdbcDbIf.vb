''' <summary>
''' ODBC データソースへの接続と SQL の実行
''' </summary>
Public Class OdbcDbIf
    Implements IDisposable

    Private Con As OdbcConnection

    ''' <summary>
    ''' dsn に接続する。timeout が -1 ならドライバの既定のまま。
    ''' </summary>
    Public Sub Connect(ByVal dsn As String, ByVal uid As String, ByVal pwd As String, ByVal timeout As Integer)
        Con = New OdbcConnection("DSN=" & dsn & ";UID=" & uid & ";PWD=" & pwd)
        If timeout <> -1 Then Con.ConnectionTimeout = timeout
        Con.Open()
    End Sub

    Public Sub Disconnect()
        ' Disconnect can run more than once, for example through Dispose, because it clears Con;
        ' calls after the first do nothing.
        If Con IsNot Nothing Then
            Con.Close()
            Con = Nothing
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Disconnect()
    End Sub

    ''' <summary>
    ''' SQL の ? に values を順に入れたコマンド
    ''' </summary>
    Private Function Command(ByVal sql As String, ByVal timeout As Integer, ByVal values() As Object) As OdbcCommand
        ' Connect must have run first, or the command is built on a Nothing connection and fails
        ' when executed.
        Dim cmd As New OdbcCommand(sql, Con)
        If timeout <> -1 Then cmd.CommandTimeout = timeout
        For Each v As Object In values
            ' ODBC fills ? markers by position, so the empty names do not matter, but values must
            ' follow the order of the ? marks in sql.
            cmd.Parameters.AddWithValue("", v)
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' 問い合わせを実行し、開いたリーダーを返す。
    ''' </summary>
    Public Function ExecuteSql2(ByVal sql As String, ByVal timeout As Integer, ByVal ParamArray values() As Object) As OdbcDataReader
        ' The caller owns the returned reader and must dispose it, as Exist and GetSchema do.
        Return Command(sql, timeout, values).ExecuteReader()
    End Function

    ''' <summary>
    ''' 更新文を実行し、対象になった行数を返す。
    ''' </summary>
    Public Function ExecuteSql5(ByVal sql As String, ByVal timeout As Integer, ByVal ParamArray values() As Object) As Integer
        Return Command(sql, timeout, values).ExecuteNonQuery()
    End Function

    ''' <summary>
    ''' table の列名（COLUMN_NAME）と型名（TYPE_NAME）の表
    ''' </summary>
    Public Function GetSchema(ByVal table As String) As DataTable
        Dim schema As New DataTable
        schema.Columns.Add("COLUMN_NAME")
        schema.Columns.Add("TYPE_NAME")
        ' WHERE 1 = 0 returns no rows, but the reader still describes every column, so names and
        ' driver type names are read without fetching data.
        Using rs As OdbcDataReader = ExecuteSql2("SELECT * FROM " & table & " WHERE 1 = 0", -1)
            For i As Integer = 0 To rs.FieldCount - 1
                schema.Rows.Add(rs.GetName(i), rs.GetDataTypeName(i))
            Next
        End Using
        Return schema
    End Function

End Class
