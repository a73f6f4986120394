''' <summary>
''' 画面共通の処理（パラメータ、和暦、参照、ログ）
''' </summary>
Public Class ClsCommon

    ''' <summary>
    ''' 画面間で Session("Param") に渡すパラメータ
    ''' </summary>
    Public Structure Param_Struct
        ''' <summary>
        ''' The fields are copied to and from Session("Param") as one value, so a page that changes
        ''' a copy must store it back for the next screen to see the change.
        ''' </summary>
        Public guserid As String
        Public gklpara As String
        Public gken As String
        Public ggap As String
        Public gmenu As String
        Public gmenu1 As String
        Public gmenu2 As String
        Public gmenu3 As String
        Public gskbn1 As String
        Public gskbn2 As String
        Public gskbn3 As String
        Public gﾄﾄﾞｳﾌｹﾝﾊﾞﾝｺﾞｳ As Integer
        Public gﾎｹﾝｼｬﾊﾞﾝｺﾞｳ As Integer
        Public gdiv As Integer
        Public gikbn1 As Integer
        Public gikbn2 As Integer
        Public gikbn3 As Integer
        Public gﾈﾝｹﾞﾂ As Date
        Public gﾈﾝﾄﾞ As Date
    End Structure

    '元号と、その初日（新しい順）
    Private Shared ReadOnly 元号() As String = {"令和", "平成", "昭和"}
    ''' <summary>
    ''' The start dates pair with 元号 by index and must stay newest first, because GetWareki takes
    ''' the first era that starts on or before the date. If they were reversed, every date after
    ''' 1926/12/25 would match 昭和.
    ''' </summary>
    Private Shared ReadOnly 元号初日() As Date = {#5/1/2019#, #1/8/1989#, #12/25/1926#}

    ''' <summary>
    ''' yyyyMMdd の日付の元号と年（1 年は「元」）。"20190501" は "令和元"。
    ''' </summary>
    Public Function GetWareki(ByVal yyyyMMdd As String) As String
        ' ParseExact throws a FormatException unless the text is exactly a valid eight-digit
        ' yyyyMMdd date.
        Dim d As Date = Date.ParseExact(yyyyMMdd, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture)
        For i As Integer = 0 To 元号.Length - 1
            If d >= 元号初日(i) Then
                ' The era's start year counts as year 1. For example, "19890107" falls before
                ' 1989/1/8, so it matches 昭和 and gives 1989 - 1926 + 1 = 64, or "昭和64".
                Dim 年 As Integer = d.Year - 元号初日(i).Year + 1
                Return 元号(i) & If(年 = 1, "元", 年.ToString())
            End If
        Next
        ' A date before 1926/12/25 matches no era and returns only the western year, so "19000101"
        ' gives "1900".
        Return d.Year.ToString()
    End Function

    ''' <summary>
    ''' pTable の pCond に合う最初の行の pItem を文字で返す。無ければ ""。
    ''' pDsn が "" なら kokuho に接続する。
    ''' </summary>
    Public Function Refer(ByVal pTable As String, ByVal pItem As String, Optional ByVal pCond As String = "", Optional ByVal pDsn As String = "") As String
        ' pItem is used as given and can be any expression, but only the first result column is
        ' read.
        Dim SQL As String = "SELECT " & pItem & " FROM " & pTable
        If pCond <> "" Then SQL &= " WHERE " & pCond
        ' Using closes the reader and the connection even when the value is returned from inside
        ' the block.
        Using db As New OdbcDbIf
            db.Connect(If(pDsn = "", "kokuho", pDsn), ConfigurationManager.AppSettings("DbUser"), ConfigurationManager.AppSettings("DbPassword"), -1)
            Using rs As OdbcDataReader = db.ExecuteSql2(SQL, -1)
                ' Both an empty result and a NULL first column end as "".
                If rs.Read() AndAlso Not rs.IsDBNull(0) Then
                    Return rs.GetValue(0).ToString()
                End If
            End Using
        End Using
        Return ""
    End Function

    ''' <summary>
    ''' WorkPath の BELVETRO.log に「yyyy/MM/dd HH:mm:ss 内容」を 1 行追記する。
    ''' </summary>
    Public Sub LogWrite(ByVal text As String)
        Dim logPath As String = Path.Combine(ConfigurationManager.AppSettings("WorkPath"), "BELVETRO.log")
        ' AppendAllText creates the file if it is missing, and the timestamp is the server's local
        ' time.
        File.AppendAllText(logPath, Date.Now.ToString("yyyy/MM/dd HH:mm:ss") & " " & text & vbCrLf)
    End Sub

    ''' <summary>
    ''' 業務ログを 1 行書く。
    ''' </summary>
    Public Sub Log_Put(ByVal user As String, ByVal year1 As String, ByVal year2 As String, ByVal name As String,
                       ByVal 業務 As String, ByVal 内容 As String, ByVal 備考 As String)
        ' The values are joined without quoting, in parameter order, into a single log line.
        LogWrite(String.Join(",", {user, year1, year2, name, 業務, 内容, 備考}))
    End Sub

End Class
