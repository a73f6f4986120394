''' <summary>
''' Holds data shared through an instance of this class: an array of network file entries (year,
''' codes, name, path, file name and times) and a structure carrying two string matrices of payment
''' information. The array starts as Nothing, so callers must size it before indexing, and each
''' structure's Initialize resets its fields.
''' </summary>
Public Class cls共有
    ''' <summary>
    ''' ネットワーク情報関連
    ''' </summary>
    Public Structure tag_NETWK2
        Dim SEL As Integer                  '　選択フラグ
        Dim NENDO As String                 '　年度
        Dim TCD As String	                '　市コード
        Dim HCD As String	                '　本所コード
        Dim HNM As String	                '　本所名称
        Dim FULL_PATH As String	            '　フルパス名
        Dim FILE_NAME As String	            '　ファイル名
        Dim LastAccessTime As String        '　参照日時
        Dim CreationTime As String          '　登録日時
        '-----------------------------------------------------------------------
        ' 機能　　　　：　初期化
        '-----------------------------------------------------------------------
        Public Sub Initialize()
            SEL = 0
            NENDO = ""
            ' The integer 0 is converted to the string "0", so after Initialize TCD and HCD hold
            ' "0" while the other string fields hold empty strings.
            TCD = 0
            HCD = 0
            HNM = ""
            FULL_PATH = ""
            FILE_NAME = ""
            LastAccessTime = ""
            CreationTime = ""
        End Sub
    End Structure

    ''' <summary>
    ''' 納付関連
    ''' </summary>
    Public Structure tag_NOUFU
        Dim NOUFU As String(,)      '納付情報ファイルのマトリックス
        Dim NOUFU2 As String(,)     '納付情報ファイルに書きだすための追加情報マトリックス

        '-----------------------------------------------------------------------
        ' 機能　　　　：　初期化
        '-----------------------------------------------------------------------
        Public Sub Initialize()
            ' Both matrices become Nothing, so a new array must be assigned before either is
            ' indexed again.
            NOUFU = Nothing
            NOUFU2 = Nothing
        End Sub
    End Structure

    Public NETWK() As tag_NETWK2        'ネットワーク情報配列
    Public NOUFUD As tag_NOUFU          '納付関連データ（読み込んだ状態）
End Class
