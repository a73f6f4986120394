''' <summary>
''' 納付金連携データ。NOUFU(列, 行)、NOUFU2(列, 行) に選択された保険者 1 件を 1 行として
''' 算定区分ごとのブロックで追加していく。
''' </summary>
Public Class FPDCLASSu

    ''' <summary>
    ''' No method in this class connects DBC, so it must be connected before WORK_SET or 更新 runs.
    ''' </summary>
    Public DBC As New OdbcDbIf
    ''' <summary>
    ''' Columns run along the first dimension (0 to 194) and rows along the second, because ReDim
    ''' Preserve can only resize the last dimension.
    ''' </summary>
    Public NOUFU(,) As String
    ''' <summary>
    ''' Rows line up with NOUFU by index (columns 0 to 237), because 更新 and NOUFU出2 use the same row
    ''' number r for both arrays.
    ''' </summary>
    Public NOUFU2(,) As String

    '選択された保険者（TCD, HCD）
    Private 保険者 As New List(Of Integer())

    ''' <summary>
    ''' 選択された保険者（SEL2 = 1）を読み、NOUFU と NOUFU2 を空にする。
    ''' </summary>
    Public Sub WORK_SET()
        保険者.Clear()
        ' Sorting by TCD and HCD puts the 保険者 in the same order in every block, so row i of each
        ' block is the same 保険者.
        Using rs As OdbcDataReader = DBC.ExecuteSql2("SELECT TCD, HCD FROM 保険者マスタ WHERE SEL2 = 1 ORDER BY TCD, HCD", -1)
            While rs.Read()
                保険者.Add({rs.GetInt32(0), rs.GetInt32(1)})
            End While
        End Using
        ' Clearing both arrays makes the next NOUFU前 start again at row 0.
        NOUFU = Nothing
        NOUFU2 = Nothing
    End Sub

    ''' <summary>
    ''' For each block, call NOUFU前 and NOUFU前2 with the same arguments before any NOUFU更 method,
    ''' because 更新 finds the newest block from the row count and writes into both arrays.
    ''' </summary>
    Public Sub NOUFU前(ByVal NENDO As String, ByVal 算定区分 As Integer)
        NOUFU = 行追加(NOUFU, 194, NENDO, 算定区分)
    End Sub

    Public Sub NOUFU前2(ByVal NENDO As String, ByVal 算定区分 As Integer)
        NOUFU2 = 行追加(NOUFU2, 237, NENDO, 算定区分)
    End Sub

    ''' <summary>
    ''' 保険者ごとに 1 行を追加する：0 算定年度、1 TCD、2 HCD、3 HCD（000）
    ''' </summary>
    Private Function 行追加(ByVal M(,) As String, ByVal 最終列 As Integer, ByVal NENDO As String, ByVal 算定区分 As Integer) As String(,)
        ' 先頭 is the existing row count. For example, with 3 保険者 after one block, 先頭 = 3 and the
        ' new rows are 3 to 5.
        Dim 先頭 As Integer = If(M Is Nothing, 0, M.GetLength(1))
        ReDim Preserve M(最終列, 先頭 + 保険者.Count - 1)
        ' Date.Parse uses the current culture. For example, NENDO "2020/04/01" with 算定区分 1 gives
        ' "2021/04/01".
        Dim 算定年度 As String = Date.Parse(NENDO).AddYears(算定区分).ToString("yyyy/MM/dd")
        For i As Integer = 0 To 保険者.Count - 1
            M(0, 先頭 + i) = 算定年度
            M(1, 先頭 + i) = 保険者(i)(0).ToString()
            M(2, 先頭 + i) = 保険者(i)(1).ToString()
            ' Column 3 is zero-padded, so HCD 7 is "007" here but "7" in column 2.
            M(3, 先頭 + i) = 保険者(i)(1).ToString("000")
        Next
        Return M
    End Function

    ''' <summary>
    ''' NOUFU column 4 gets the month. The runs are GA_036 → NOUFU 5 to 16, GA_126 → 17 to 28,
    ''' GA_127 → 29 to 40, GA_128 → 41 to 52, GA_113 → NOUFU2 5 to 16 and GA_008 → NOUFU2 18 to 29.
    ''' </summary>
    Public Sub NOUFU更GA(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(1, 4, {"GA_036", 1, 4}, {"GA_126", 1, 16}, {"GA_127", 1, 28}, {"GA_128", 1, 40},
             {"GA_113", 2, 4}, {"GA_008", 2, 17}, {"GA_174", 2, 43}, {"GA_176", 2, 56}, {"GA_172", 2, 69})
    End Sub

    ''' <summary>
    ''' NOUFU column 53 gets the month, and the four runs fill NOUFU 54 to 101.
    ''' </summary>
    Public Sub NOUFU更GC3(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(1, 53, {"GC_092", 1, 53}, {"GC_509", 1, 65}, {"GC_461", 1, 77}, {"GC_485", 1, 89})
    End Sub

    ''' <summary>
    ''' GE_004 writes into NOUFU2 31 to 42, but its month still goes to NOUFU column 143.
    ''' </summary>
    Public Sub NOUFU更GE(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(1, 143, {"GE_012", 1, 143}, {"GE_016", 1, 169}, {"GE_004", 2, 30})
    End Sub

    Public Sub NOUFU更GF2(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(1, 156, {"GF_082", 1, 156}, {"GF_102", 1, 182})
    End Sub

    ''' <summary>
    ''' This method and the similar ones below each fill NOUFU2 base+1 to base+12 and put the latest
    ''' month in NOUFU2 at the base column itself.
    ''' </summary>
    Public Sub NOUFU更NB1(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 82, {"NB1", 2, 82})
    End Sub

    Public Sub NOUFU更NC1(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 95, {"NC1", 2, 95})
    End Sub

    Public Sub NOUFU更NC2(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 108, {"NC2", 2, 108})
    End Sub

    Public Sub NOUFU更NF1(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 121, {"NF1", 2, 121})
    End Sub

    Public Sub NOUFU更NF2(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 134, {"NF2", 2, 134})
    End Sub

    Public Sub NOUFU更JY91(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 147, {"JY91", 2, 147})
    End Sub

    Public Sub NOUFU更JY92(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 160, {"JY92", 2, 160})
    End Sub

    Public Sub NOUFU更JT1(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 173, {"JT1", 2, 173})
    End Sub

    Public Sub NOUFU更KYAP1(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 186, {"KYAP1", 2, 186})
    End Sub

    Public Sub NOUFU更KYAP2(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 199, {"KYAP2", 2, 199})
    End Sub

    Public Sub NOUFU更KYAP3(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 212, {"KYAP3", 2, 212})
    End Sub

    ''' <summary>
    ''' This run ends at column 237, the last column in NOUFU2.
    ''' </summary>
    Public Sub NOUFU更KYZ(ByVal NENDO As String, ByVal 算定区分 As Integer)
        更新(2, 225, {"KYZ", 2, 225})
    End Sub

    ''' <summary>
    ''' 最新ブロックの各行に、算定年度の前年度の納付基礎データを入れる。
    ''' 項目は {KOMOKU, 1 = NOUFU / 2 = NOUFU2, base}。SUCHI は base + 年度内の月の位置（4 月 = 1 … 3 月 = 12）へ。
    ''' 月の列（月M = 1 なら NOUFU、2 なら NOUFU2 の 月列）には、見つかった最も遅い月（1～12）を入れる。
    ''' </summary>
    Private Sub 更新(ByVal 月M As Integer, ByVal 月列 As Integer, ByVal ParamArray 項目()() As Object)
        ' The newest block is the last 保険者.Count rows. For example, 6 rows with 3 保険者 gives rows 3
        ' to 5.
        Dim 先頭 As Integer = NOUFU.GetLength(1) - 保険者.Count
        For r As Integer = 先頭 To NOUFU.GetLength(1) - 1
            ' Column 0 holds the 算定年度 from 行追加, and the data is read for the year before it, so
            ' "2021/04/01" queries 2020/04/01.
            Dim 前年度 As Date = Date.Parse(NOUFU(0, r)).AddYears(-1)
            Dim 最終位置 As Integer = 0
            For Each k As Object() In 項目
                ' M refers to the same array object, so writes through M land in NOUFU or NOUFU2.
                Dim M(,) As String = If(k(1) = 1, NOUFU, NOUFU2)
                Using rs As OdbcDataReader = DBC.ExecuteSql2(
                    "SELECT TUKI, SUCHI FROM 納付基礎データ WHERE NENDO = ? AND TCD = ? AND HCD = ? AND KOMOKU = ?", -1,
                    前年度, CInt(NOUFU(1, r)), CInt(NOUFU(2, r)), k(0))
                    While rs.Read()
                        Dim 月 As Integer = rs.GetInt32(0)
                        ' Months 4 to 12 become positions 1 to 9, and months 1 to 3 become 10 to
                        ' 12. For example, month 3 becomes position 12.
                        Dim 位置 As Integer = If(月 >= 4, 月 - 3, 月 + 9)
                        ' For example, GA_036 has base 4, and month 5 is position 2, so the value
                        ' goes to column 6.
                        M(k(2) + 位置, r) = rs.GetValue(1).ToString()
                        最終位置 = Math.Max(最終位置, 位置)
                    End While
                End Using
            Next
            ' When no rows are found for any item, the month column is left as Nothing.
            If 最終位置 > 0 Then
                Dim M(,) As String = If(月M = 1, NOUFU, NOUFU2)
                ' This maps the position back to a month: position 9 gives 12 and position 12
                ' gives 3.
                M(月列, r) = (If(最終位置 <= 9, 最終位置 + 3, 最終位置 - 9)).ToString()
            End If
        Next
    End Sub

    ''' <summary>
    ''' 連携ファイルを書く（Shift_JIS、CRLF）：1 行 = NOUFU 0～194 列、NOUFU2 4～237 列をカンマ区切り
    ''' </summary>
    Public Sub NOUFU出2(ByVal path As String)
        ' Passing False overwrites any existing file.
        Using w As New StreamWriter(path, False, Encoding.GetEncoding("shift_jis"))
            w.NewLine = vbCrLf
            ' Rows come from NOUFU, so NOUFU2 needs at least as many rows. Cells that are Nothing
            ' are written as empty fields.
            For r As Integer = 0 To NOUFU.GetLength(1) - 1
                Dim 項目 As New List(Of String)
                For c As Integer = 0 To 194
                    項目.Add(NOUFU(c, r))
                Next
                ' NOUFU2 columns 0 to 3 are skipped because NOUFU already supplies those four
                ' values. Each line has 195 + 234 = 429 fields.
                For c As Integer = 4 To 237
                    項目.Add(NOUFU2(c, r))
                Next
                w.WriteLine(String.Join(",", 項目))
            Next
        End Using
    End Sub

End Class
