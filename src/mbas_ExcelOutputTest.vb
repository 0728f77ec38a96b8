' Holds program-wide shared state: connection settings, the field, value and edit arrays, the
' generated VB source shown by frmVbSource, row and font settings, and open-file details.
' gsub_setTitle builds a form caption from a file name, an edit flag, the program name and a
' connection string.
Option Strict On
Option Explicit On

Module mbas_ExcelOutputTest
    Public g_strUID As String           'ユーザID
    Public g_strPWD As String           'パスワード
    Public g_strDBN As String           'データベース名
    Public g_strSVR As String           'サーバ
    Public g_strPRT As String           'ポート
    Public g_strCON As String           'コネクション
    Public g_strViewCON As String       'ビューコネクション
    Public g_strFieldName() As String   'フィールド名
    Public g_strValue() As String       '値
    Public g_strEdit() As String        '編集
    Public g_blnOpen As Boolean         '接続フラグ

    ''' <summary>
    ''' Read by frmVbSource when it loads, to fill its text box.
    ''' </summary>
    Public g_strVbSource As String      'VBソース

    Public Const gcst_intRowMax As Integer = 65535
    Public g_intRowMax As Integer       '行数制限
    ''' <summary>
    ''' Used by frmVbSource as the point size for its text box and labels.
    ''' </summary>
    Public g_intFontSize As Integer     'フォントサイズ("MS ゴシック")
    Public g_strProperty As String      'プロパティファイル名

    Public Const gcst_strHomePage As String = "http://homepage.example/"
    Public Const gcst_strHelpPath As String = "http://homepage.example/help/putM2E_1_0/help_frame.html"
    Public Const gcst_strVersion As String = "http://homepage.example/Version/putM2E.html"

    Public g_blnReLogon As Boolean      '再接続フラグ
    Public g_strPath As String          'オープンファイルパス
    Public g_strOpenFileName As String  'オープンファイル名

    'タイトル設定処理
    Public Sub gsub_setTitle(ByVal objForm As Form, _
                                    ByVal strProgramName As String, _
                                    ByVal strFileName As String, _
                                    ByVal blnEdit As Boolean, _
                                    ByVal strConnect As String)
        'str_temp :文字列格納

        Dim str_temp As String = ""

        ' A name that is Nothing, blank or whitespace-only shows as untitled.
        If strFileName Is Nothing OrElse strFileName.Trim() = "" Then
            str_temp = str_temp & "(無題)"
        Else
            str_temp = str_temp & strFileName
        End If
        If blnEdit = True Then
            str_temp = str_temp & " (編集)"
        End If

        ' For "a.sql", edit on, program "P" and connection "C", the caption is "a.sql (編集) - P [ C
        ' ]"; with no name it starts with "(無題)" instead.
        str_temp = str_temp & " - " & strProgramName & " [ " & strConnect & " ]"
        objForm.Text = str_temp

    End Sub


End Module
