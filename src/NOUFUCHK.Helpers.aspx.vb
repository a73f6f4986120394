' Shifts date strings by years, months or days, and checks with an ODBC query whether a table row
' holds a given value. Both functions rethrow any failure wrapped in a new exception whose message
' starts with a name prefix, keeping the original as the inner exception.
Imports System.Data.Odbc

Partial Public Class NOUFUCHK画
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' An empty input comes back as is; otherwise the result is DateTime's default string form, not
    ''' the input's format.
    ''' </summary>
    Private Function 日付和(pDate As String, KAZU As String, pYM As String) As String
        Dim nowDate As String = pDate
        Try
            If pDate = "" Then
                Return nowDate
            End If
            ' Eight characters are read as yyyyMMdd and given slashes so DateTime.Parse accepts
            ' them.
            If Len(pDate) = 8 Then
                pDate = Mid(pDate, 1, 4) & "/" & Mid(pDate, 5, 2) & "/" & Mid(pDate, 7, 2)
            End If
            Dim wkDate As DateTime = DateTime.Parse(pDate)
            If pYM = "Y" Then
                wkDate = wkDate.AddYears(KAZU)
            End If
            If pYM = "M" Then
                wkDate = wkDate.AddMonths(KAZU)
            End If
            If pYM = "D" Then
                wkDate = wkDate.AddDays(CInt(KAZU))
            End If
            ' A unit other than Y, M or D returns the date unshifted but reformatted.
            nowDate = wkDate.ToString

            Return nowDate

        Catch ex As Exception
            Throw New Exception("HizukeWa " + ex.Message, ex)
        End Try
    End Function

    Private Function Exist(ByVal db As OdbcDbIf, pKbn As Integer, pData As Decimal, ByVal pTable As String, pItem As String, Optional ByVal pCond As String = "") As Boolean
        Dim rtn As Boolean = False
        Dim Sqlstr As String = ""

        Sqlstr = "SELECT " & pItem & " FROM " & pTable & " Where " & pItem & " = " & pData & ""
        If pCond <> "" Then Sqlstr += " AND " & pCond
        Sqlstr += ";"

        Try
            Dim MyReader As OdbcDataReader
            MyReader = db.ExecuteSql2(Sqlstr, -1)

            ' A pKbn of 1 gives True when a row matches; any other pKbn inverts the result.
            If MyReader.HasRows = True Then
                If pKbn = 1 Then rtn = True Else rtn = False
            Else
                If pKbn = 1 Then rtn = False Else rtn = True
            End If
            MyReader.Dispose()

        Catch ex As Exception
            Throw New Exception("Exist " + ex.Message, ex)
        Finally
            Exist = rtn
        End Try
    End Function


End Class
