''' <summary>
''' テストの共通処理: ログオン、モーダル画面への応答、Excel の代替が出力した行の取得
''' </summary>
Module mod_Forms
    ' tests/run が起動した使い捨ての MariaDB (ソケット) とその root のパスワード
    Friend ReadOnly g_strServer As String = Environment.GetEnvironmentVariable("ZENVAVEX_TEST_SERVER")
    Friend ReadOnly g_strPassword As String = Environment.GetEnvironmentVariable("ZENVAVEX_TEST_PASSWORD")

    ' act の間に開いたモーダル画面を answer に渡し (既定は閉じる)、その見出しを返す
    Function gfnc_answerModals(act As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim strCaption As New List(Of String)
        Dim objSeen As New HashSet(Of Form)
        Dim objTimer As New Timer With {.Interval = 100}
        AddHandler objTimer.Tick,
            Sub()
                For Each objForm As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If objForm.Modal AndAlso objForm.Visible AndAlso objSeen.Add(objForm) Then
                        strCaption.Add(objForm.Text)
                        If answer Is Nothing Then objForm.Close() Else answer(objForm)
                    End If
                Next
            End Sub
        objTimer.Start()
        Try
            act()
        Finally
            objTimer.Dispose()
        End Try
        ' Lets closes and BeginInvoke calls queued during act run before the caller makes its
        ' checks.
        Application.DoEvents()
        Return strCaption
    End Function

    ' ログオン画面に入力して OK を押し、出たメッセージの見出しを返す
    Function gfnc_logon(Optional strPWD As String = Nothing) As List(Of String)
        Dim objLogon As frmLogon = ZenvaVex.My.MyProject.Forms.frmLogon
        objLogon.Show()
        objLogon.txtUID.Text = "root"
        ' Nothing means the real password, while "" enters an empty one.
        objLogon.txtPWD.Text = If(strPWD, g_strPassword)
        objLogon.txtDBN.Text = "test"
        objLogon.txtSVR.Text = g_strServer
        Return gfnc_answerModals(Sub() objLogon.cmdLogon.PerformClick())
    End Function

    Function gfnc_openForm(Of T As Form)() As T
        ' SingleOrDefault throws if two forms of the same type are open.
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ' テスト用データベースで SQL を実行する
    Sub gsub_execute(strSQL As String)
        ' Uses its own short-lived connection, separate from the form's m_objCon.
        Using objCon As New MySqlConnector.MySqlConnection("Server=" & g_strServer & ";Database=test;User ID=root;Password=" & g_strPassword)
            objCon.Open()
            Using objCmd As New MySqlConnector.MySqlCommand(strSQL, objCon)
                objCmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' 実行ボタンを押し、Excel の代替が標準出力に書いた行と、出たメッセージの見出しを返す
    Function gfnc_exec(objSql As frmSql, ByRef strCaption As List(Of String)) As String()
        Dim objWriter As New IO.StringWriter
        Dim objOut As IO.TextWriter = Console.Out
        ' Standard output is redirected so the printed rows can be captured, and it is restored in
        ' Finally even if the click throws.
        Console.SetOut(objWriter)
        Try
            strCaption = gfnc_answerModals(Sub() objSql.cmdExec.PerformClick())
        Finally
            Console.SetOut(objOut)
        End Try
        ' RemoveEmptyEntries drops the final newline and any empty printed line.
        Return objWriter.ToString().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function
End Module

''' <summary>
''' 画面のテストの基底: 終わりに開いている画面を閉じ、共有の状態を戻す
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copied with ToList because closing forms changes OpenForms during the loop.
        For Each objForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            objForm.Close()
        Next
        Application.DoEvents()
        ' Resets the globals that carry over between forms, so the next test starts untitled with
        ' no parameters.
        g_blnReLogon = False
        g_strOpenFileName = Nothing
        g_strFieldName = Nothing
    End Sub
End Class

''' <summary>
''' ログオンして開いた SQL 画面のテストの基底
''' </summary>
Public MustInherit Class SqlFormTest
    Inherits FormTest

    Protected ReadOnly m_objSql As frmSql
    Protected m_strCaption As List(Of String)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test logs on afresh.
    ''' </summary>
    Protected Sub New()
        gfnc_logon()
        m_objSql = gfnc_openForm(Of frmSql)()
    End Sub
End Class
