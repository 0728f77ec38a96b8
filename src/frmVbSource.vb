' Displays generated VB source in a resizable form, with two labels stacked above a text box. On
' load the title is set, the text box is filled from the shared g_strVbSource and the layout is
' computed. Every resize reruns that same layout, so positions and fonts follow the current client
' size and g_intFontSize.
Option Strict Off
Option Explicit On
Public Class frmVbSource
    Inherits System.Windows.Forms.Form
    '--------------------------------------------------------------------------------
    '機能      :VB用にSqlをSelectした結果を出力する
    '
    '返り値    :なし
    '
    '機能説明  :自身のSQLをコンマ区切りにする
    '          :VB用のソースに組み替える
    '          :
    '          :
    '
    '備考      :VBソースに必要なフォームオブジェクト:コマンドボタン、テキストボックス、ラベル
    '          :
    '--------------------------------------------------------------------------------

    'ProgramName用定数
    Const mcst_strProgramName As String = "SQL to VB Source Output"

    'プログレス用変数
    Private m_strTitle As String

    Private Sub frmVbSource_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'ラベル設定：タイトル
        Text = mcst_strProgramName

        '表示データを設定
        txtSource.Text = g_strVbSource

        Call msub_setFormInit()

    End Sub

    Private Sub frmVbSource_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize

        Call msub_setFormInit()

    End Sub

    '---------------------------------------------------------------------
    'フォームの初期化
    '---------------------------------------------------------------------
    Private Sub msub_setFormInit()

        '----- 発生フォント設定 -----
        'フォント設定
        txtSource.Font = New Font("ＭＳ ゴシック", g_intFontSize, FontStyle.Regular)
        'ラベル用共通項目設定
        lblGauge.Font = New Font("ＭＳ ゴシック", g_intFontSize, FontStyle.Regular)
        ' Fonts are rebuilt on each layout pass, so a changed g_intFontSize takes effect on the
        ' next resize.
        lblFigure.Font = New Font("ＭＳ ゴシック", g_intFontSize, FontStyle.Regular)

        '----- 発生フォント位置設定 -----
        '座標設定
        lblFigure.Top = 2   'マージン

        ' Each control sits directly below the previous one, so the label heights decide where the
        ' text box starts.
        lblGauge.Top = lblFigure.Top + lblFigure.Height

        txtSource.Top = lblGauge.Top + lblGauge.Height

        '----- 発生フォントサイズ設定 -----
        'txt
        txtSource.Width = Me.ClientSize.Width
        ' The text box fills the rest of the client area: with a client height of 400 and labels
        ' 16 high, Top is 2+16+16=34 and Height is 400-16-16-2=366, so it ends at 400.
        txtSource.Height = Me.ClientSize.Height - lblFigure.Height - lblGauge.Height - 2   'マージン

        '右上隅の空白部分（列番号の際）
        lblCover.Top = lblFigure.Top
        ' Right-aligns lblCover on the label row, whatever the current client width.
        lblCover.Left = Me.ClientSize.Width - lblCover.Width

    End Sub

End Class
