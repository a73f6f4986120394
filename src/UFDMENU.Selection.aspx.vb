' Manages a grid of insurer selection slots on the menu page, 11 columns by 18 rows. Each slot's
' controls are named by a prefix plus a two-digit column and row: HCD holds the insurer code, SEL1
' the checkbox and SEL2 a text mark. The single-toggle, select-all, clear-all and
' select-all-except-old-municipalities handlers each keep the hidden SEL_CNT and the visible KEN
' showing the same count. Refer builds a one-value SQL lookup, and GetValue turns its result into
' text. Handler errors go to MSG_STR with MSG_KBN set to "1".
Imports System.Data
Imports System.Data.Odbc
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class UFDMENU
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Mirrors one checkbox into its SEL2 mark and moves the running count by one rather than
    ''' recounting the grid. Characters 5 to 8 of the name give the column and row, so SEL10305 maps
    ''' to SEL20305. Returns True on success, or False after storing the error message.
    ''' </summary>
    Private Function CHK_SET(NM As String) As Boolean
        Dim chkCNT As Integer = 0
        Dim TEXT_OBJ As TextBox
        CHK_SET = False
        Try
            Dim chk_obj = CType(Page.FindControl(NM), CheckBox)
            TEXT_OBJ = CType(Page.FindControl("SEL2" & NM.Substring(4, 4)), TextBox)
            If chk_obj.Checked Then
                chkCNT = 1
                TEXT_OBJ.Text = "選択"
            Else
                chkCNT = -1
                TEXT_OBJ.Text = ""
            End If

            ' Val of an empty hidden field gives 0, so the first tick from an empty count yields
            ' 1; from "3", unticking yields 2.
            chkCNT = chkCNT + Val(SEL_CNT.Value)
            KEN.Text = chkCNT
            SEL_CNT.Value = chkCNT
            CHK_SET = True
        Catch ex As Exception
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
        Finally

        End Try
    End Function


    ''' <summary>
    ''' Ticks every slot whose HCD text is not blank and rebuilds the count from scratch, so blank
    ''' slots are neither ticked nor counted. A slot is counted even when its checkbox or mark
    ''' control is absent.
    ''' </summary>
    Protected Sub 全選択_Click(sender As Object, e As EventArgs) Handles 全選択.Click
        Dim chk_obj As CheckBox
        Dim TEXT_OBJ As TextBox
        Dim CNT As Integer = 0
        For i As Integer = 1 To 11
            For R As Integer = 1 To 18
                TEXT_OBJ = CType(Page.FindControl("HCD" & i.ToString("00") & R.ToString("00")), TextBox)
                If TEXT_OBJ.Text <> "" Then
                    chk_obj = CType(Page.FindControl("SEL1" & i.ToString("00") & R.ToString("00")), CheckBox)
                    If chk_obj IsNot Nothing Then
                        chk_obj.Checked = True
                    End If
                    TEXT_OBJ = CType(Page.FindControl("SEL2" & i.ToString("00") & R.ToString("00")), TextBox)
                    If (TEXT_OBJ IsNot Nothing) Then
                        TEXT_OBJ.Text = "選択"
                    End If
                    CNT = CNT + 1
                End If
            Next
        Next

        SEL_CNT.Value = CNT
        KEN.Text = CNT
    End Sub

    ''' <summary>
    ''' Clears the same non-blank slots and sets the count to 0 without recounting.
    ''' </summary>
    Protected Sub 全解除_Click(sender As Object, e As EventArgs) Handles 全解除.Click
        Dim chk_obj As CheckBox
        Dim TEXT_OBJ As TextBox
        For i As Integer = 1 To 11
            For R As Integer = 1 To 18
                TEXT_OBJ = CType(Page.FindControl("HCD" & i.ToString("00") & R.ToString("00")), TextBox)
                If TEXT_OBJ.Text <> "" Then
                    chk_obj = CType(Page.FindControl("SEL1" & i.ToString("00") & R.ToString("00")), CheckBox)
                    If chk_obj IsNot Nothing Then
                        chk_obj.Checked = False
                    End If
                    TEXT_OBJ = CType(Page.FindControl("SEL2" & i.ToString("00") & R.ToString("00")), TextBox)
                    If (TEXT_OBJ IsNot Nothing) Then
                        TEXT_OBJ.Text = ""
                    End If
                End If
            Next
        Next
        SEL_CNT.Value = 0
        KEN.Text = 0
    End Sub

    Protected Sub 全選択旧市区町村は除く_Click(sender As Object, e As EventArgs) Handles 全選択旧市区町村は除く.Click
        Try
            旧市区町村は除く()
        Catch ex As Exception
            MSG_STR.Value = ex.Message
            MSG_KBN.Value = "1"
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Opens one connection for the whole scan and looks up OLDKBN in 保険者マスタ by the TCD text and
    ''' each slot's HCD. A value of 1 unticks and clears the slot; any other value ticks and counts
    ''' it, so slots selected earlier can end up unticked.
    ''' </summary>
    Private Function 旧市区町村は除く() As Boolean
        Dim chk_obj As CheckBox
        Dim TEXT_OBJ As TextBox
        Dim CNT As Integer = 0
        旧市区町村は除く = False
        Dim db As OdbcDbIf = New OdbcDbIf()
        Dim db_check As Boolean = False
        Try
            db.Connect("kokuho", ConfigurationManager.AppSettings("DbUser"), ConfigurationManager.AppSettings("DbPassword"), -1)
            ' Set only after Connect succeeds, so the Dispose in Finally is skipped when the
            ' connection never opened.
            db_check = True
            For i As Integer = 1 To 11
                For R As Integer = 1 To 18
                    TEXT_OBJ = CType(Page.FindControl("HCD" & i.ToString("00") & R.ToString("00")), TextBox)
                    If TEXT_OBJ.Text <> "" Then
                        ' Val turns both codes into numbers, so the condition compares them
                        ' unquoted, e.g. TCD=13 AND HCD=101.
                        If CInt(Refer(db, "保険者マスタ", "OLDKBN", "TCD=" & Val(TCD.Text) & " AND HCD=" & Val(TEXT_OBJ.Text))) = 1 Then
                            chk_obj = CType(Page.FindControl("SEL1" & i.ToString("00") & R.ToString("00")), CheckBox)
                            If chk_obj IsNot Nothing Then
                                chk_obj.Checked = False
                            End If
                            TEXT_OBJ = CType(Page.FindControl("SEL2" & i.ToString("00") & R.ToString("00")), TextBox)
                            If (TEXT_OBJ IsNot Nothing) Then
                                TEXT_OBJ.Text = ""
                            End If
                        Else
                            chk_obj = CType(Page.FindControl("SEL1" & i.ToString("00") & R.ToString("00")), CheckBox)
                            If chk_obj IsNot Nothing Then
                                chk_obj.Checked = True
                            End If
                            TEXT_OBJ = CType(Page.FindControl("SEL2" & i.ToString("00") & R.ToString("00")), TextBox)
                            If (TEXT_OBJ IsNot Nothing) Then
                                TEXT_OBJ.Text = "選択"
                            End If
                            CNT = CNT + 1
                        End If
                    End If
                Next
            Next
            SEL_CNT.Value = CNT
            KEN.Text = CNT
            旧市区町村は除く = True
        Catch ex As Exception
            ' Wraps the error with the routine's name so the click handler's message shows where
            ' it failed.
            Throw New Exception("旧市区町村除く " & ex.Message, ex)
        Finally
            If (db_check) Then
                db.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Shifts a date by years, months or days, as chosen by pYM being Y, M or D. An eight-character
    ''' value such as 20110131 is first split into 2011/01/31; with KAZU 1 and M, AddMonths clamps
    ''' to the month end and gives 2011/02/28. An empty input comes back unchanged, and an unknown
    ''' pYM returns the parsed date unshifted. The result uses DateTime.ToString in the server
    ''' culture, not the input format.
    ''' </summary>
    Private Function 日付和(ByVal pDate As String, ByVal KAZU As String, ByVal pYM As String) As String
        '値=expクラブ日付和(基準日付,経過年月数,"Y"or"M"or"D")   V2 Aug 20,2011

        Dim myday As DateTime
        Dim ret As String = pDate
        Try
            If pDate = "" Then
                日付和 = ret
                Exit Function
            End If
            If Len(pDate) = 8 Then
                pDate = Mid(pDate, 1, 4) & "/" & Mid(pDate, 5, 2) & "/" & Mid(pDate, 7, 2)
            End If
            myday = DateTime.Parse(pDate)
            ' KAZU is a string converted implicitly to Integer, so a non-numeric count throws and
            ' is rewrapped below.
            If pYM = "Y" Then myday = myday.AddYears(KAZU)
            If pYM = "M" Then myday = myday.AddMonths(KAZU)
            If pYM = "D" Then myday = myday.AddDays(CInt(KAZU))
            ret = myday.ToString()

            日付和 = ret

            Exit Function
        Catch ex As Exception
            Throw New Exception("HizukeWa " & ex.Message, ex)
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Returns the first row's value of pItem from pTable as text, filtered by pCond, which is
    ''' appended verbatim after Where. Whether a missing or null value becomes "0" or an empty
    ''' string depends on whether the item is judged numeric.
    ''' </summary>
    Function Refer(ByVal db As OdbcDbIf, ByVal pTable As String,
                   ByVal pItem As String,
                   Optional ByVal pCond As String = "",
                   Optional ByVal pDsn As String = "") As String

        Dim ret As String = ""
        Dim IsAgregation As Boolean = False
        Dim myReader As Odbc.OdbcDataReader = Nothing
        Dim strSQL As String = ""
        Dim schema As DataTable = New DataTable
        Dim dbType As String
        Dim NumTypeX As Boolean = False

        '集計関数の確認
        If pItem.IndexOf("+") >= 0 Or pItem.IndexOf("-") >= 0 _
            Or pItem.IndexOf("*") >= 0 Or pItem.IndexOf("/") >= 0 Then
            IsAgregation = True
            NumTypeX = True

            pItem = pItem & " as item"
        End If

        strSQL = "SELECT " & pItem & " FROM " & pTable
        If pCond <> "" Then strSQL = strSQL & " Where " & pCond
        strSQL = strSQL & ";"

        Try
            If Not IsAgregation Then
                schema = db.GetSchema(pTable.ToLower)

                ' Types come from the schema of the lower-cased table. Type names holding char,
                ' date or time count as text, and any other matched type counts as numeric. A
                ' column that is not found stays text, so a missing row then gives an empty
                ' string.
                For i As Integer = 0 To schema.Rows.Count - 1
                    If schema.Rows(i)("COLUMN_NAME").ToString() = pItem.ToLower Then
                        dbType = schema.Rows(i)("TYPE_NAME")
                        If (dbType.IndexOf("varchar", StringComparison.OrdinalIgnoreCase) >= 0 _
                            Or dbType.IndexOf("char", StringComparison.OrdinalIgnoreCase) >= 0 _
                            Or dbType.IndexOf("date", StringComparison.OrdinalIgnoreCase) >= 0 _
                            Or dbType.IndexOf("time", StringComparison.OrdinalIgnoreCase) >= 0 _
                            Or dbType.IndexOf("timestamp", StringComparison.OrdinalIgnoreCase) >= 0) Then
                            NumTypeX = False
                            Exit For
                        Else
                            NumTypeX = True
                            Exit For
                        End If
                    End If
                Next
            End If

            myReader = db.ExecuteSql2(strSQL, -1)

            ' Only the first row is read; any further rows are ignored.
            If myReader.HasRows Then
                myReader.Read()
                If IsAgregation Then
                    ret = GetValue(myReader, "item", NumTypeX)
                Else
                    ret = GetValue(myReader, pItem, NumTypeX)
                End If
            Else
                'データーの無い場合
                If NumTypeX Then
                    ret = "0"
                Else
                    ret = ""
                End If
            End If

            myReader.Dispose()
        Catch ex As Exception
            Throw New Exception("Refer " & ex.Message, ex)
        Finally

        End Try

        Refer = ret
    End Function

    '対象文字列を返す
    Private Function GetValue(myReader As OdbcDataReader, strName As String, pNum As Boolean) As String
        Dim ret As String = ""
        Dim idx As Integer = 0
        idx = myReader.GetOrdinal(strName)
        ' A null becomes "0" for numeric items, so the CInt above gets a number, and an empty
        ' string otherwise.
        If myReader.IsDBNull(idx) Then
            If pNum Then
                ret = "0"
            Else
                ret = ""
            End If
        Else
            ret = myReader.GetValue(idx).ToString()
        End If
        Return ret
    End Function

    Protected Sub HELP_Click(sender As Object, e As EventArgs) Handles HELP.Click
        Call Window_Open("PDF/HELP_KU.pdf", "ヘルプ")
    End Sub

    ''' <summary>
    ''' Registers a startup script that opens pName in a new scrollable, resizable 900 by 750 window
    ''' named pTitle once the response loads in the browser.
    ''' </summary>
    Private Sub Window_Open(ByVal pName As String, Optional ByVal pTitle As String = "印刷画面")
        ScriptManager.RegisterStartupScript(Me, Me.GetType, "", "window.open('" & pName & "','" & pTitle & "','scrollbars=yes,left=0,top=0,resizable=yes,width=900,height=750');", True)
    End Sub

    Public Structure Param_Struct
        Public p年度 As String
        Public pTCD As String
        Public pTNAME As String
        Public p年度_SV As String
        Public pTCD_SV As String
        Public pCHK1 As Boolean
        Public pCHK2 As Boolean
        Public pCHK3 As Boolean
        Public pCHK4 As Boolean
        Public pSEL_CNT As Integer
        Public pSEL() As Boolean
    End Structure
End Class
