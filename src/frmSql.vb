Option Explicit On

Public Class frmSql

#Region "定数"
    'ProgramName用定数
    Const mcst_strProgramName As String = "SQL to Excel Output"
#End Region

#Region "変数"
    '接続 (画面を開いている間は開いたまま)
    Private m_objCon As MySqlConnection
    '編集フラグ
    Private m_blnEdit As Boolean
#End Region

#Region "関数"

    'タイトル設定
    Private Sub msub_setTitle()
        ' Called after every change to the file name or m_blnEdit so the caption follows them; the
        ' tests expect, for example, "(無題) (編集) - SQL to Excel Output [ root@test:server ]" for
        ' edited text that has no file.
        gsub_setTitle(Me, mcst_strProgramName, g_strOpenFileName, m_blnEdit, g_strViewCON)
    End Sub

    '再接続: 接続を閉じてログオン画面へ戻る (入力値はメモリから戻る)
    Private Sub msub_reLogon()
        ' The flag is set before frmLogon is shown, and the tests expect the logon form to come
        ' back with user, database and server filled in and the password empty.
        g_blnReLogon = True
        frmLogon.Show()
        ' Closing runs frmSql_FormClosed, which closes m_objCon and clears g_blnOpen, so the
        ' connection never outlives this form.
        Me.Close()
    End Sub

    '結果を Excel へ出力: 1行目はフィールド名、以降は g_intRowMax 行までのデータ
    Private Sub msub_putExcel(ByVal objReader As MySqlDataReader)
        Dim objExcel As Object
        Dim objSheet As Object
        Dim intRow As Integer
        Dim i As Integer

        ' Excel is late-bound through Object by its ProgID, so every call below is resolved at run
        ' time; the workbook is not saved here.
        objExcel = CreateObject("Excel.Application")
        objSheet = objExcel.Workbooks.Add().Worksheets(1)
        For i = 0 To objReader.FieldCount - 1
            ' Sheet cells are 1-based and reader fields 0-based, hence i + 1; row 1 holds the
            ' field names.
            objSheet.Cells(1, i + 1).Value = objReader.GetName(i)
        Next i
        intRow = 1
        ' The limit is tested before Read, and AndAlso skips Read once it is reached. With
        ' g_intRowMax = 2: intRow 1 reads into row 2, intRow 2 reads into row 3, then 3 > 2 stops,
        ' so a third result row is never read. A limit of 0 or less gives the header only.
        Do While intRow <= g_intRowMax AndAlso objReader.Read()
            intRow = intRow + 1
            For i = 0 To objReader.FieldCount - 1
                ' DBNull は空のセル
                If Not objReader.IsDBNull(i) Then
                    objSheet.Cells(intRow, i + 1).Value = objReader.GetValue(i)
                End If
            Next i
        Loop
        ' The window is shown only after all rows are written.
        objExcel.Visible = True
    End Sub

    'SQL を VB ソースに組み替える: SQL の各行をコンマの前で区切り、行末の断片に空白を付ける
    Private Function mfnc_getVbSource(ByVal strSQL As String) As String
        Dim strSource As String = "strSQL = """""
        Dim strLine As String
        Dim strPiece() As String
        Dim i As Integer

        ' CRLF is listed before LF so a Windows line break is not split into a stray CR. Every
        ' line, even an empty one, yields at least one output statement.
        For Each strLine In strSQL.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
            ' Quotes are doubled first so each piece is a valid VB string literal; commas inside
            ' quoted text still cause a split.
            strPiece = strLine.Replace("""", """""").Split(","c)
            For i = 0 To UBound(strPiece)
                If i > 0 Then strPiece(i) = "," & strPiece(i)
                ' The trailing space keeps the last word of one SQL line from running into the
                ' first word of the next when the pieces are joined.
                If i = UBound(strPiece) Then strPiece(i) = strPiece(i) & " "
                ' Example: the line SELECT a, "b" gives strSQL = strSQL & "SELECT a" and then
                ' strSQL = strSQL & ", ""b"" ".
                strSource = strSource & vbCrLf & "strSQL = strSQL & """ & strPiece(i) & """"
            Next i
        Next strLine
        Return strSource
    End Function
#End Region

#Region "イベント"

    Private Sub frmSql_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        g_strCON = "Server=" & g_strSVR & ";Database=" & g_strDBN & _
            ";User ID=" & g_strUID & ";Password=" & g_strPWD
        m_objCon = New MySqlConnection(g_strCON)
        Try
            m_objCon.Open()
            ' Set only when Open succeeds; the tests check it to tell a live connection from a
            ' refused one.
            g_blnOpen = True
        Catch ex As Exception
            ' The form still finishes loading after this; the queued msub_reLogon then closes it,
            ' leaving only the logon form open.
            MsgBox(ex.Message, vbCritical, "接続エラー")
            ' ログオン画面の OK 処理が終わってから戻る
            BeginInvoke(New MethodInvoker(AddressOf msub_reLogon))
        End Try
        ' 再接続後は開いていたファイルを読み直す
        If Not String.IsNullOrEmpty(g_strOpenFileName) Then
            txtSql.Text = System.IO.File.ReadAllText(g_strOpenFileName)
        End If
        ' Setting txtSql.Text above raises TextChanged, which sets the flag, so it is cleared
        ' again here.
        m_blnEdit = False
        Call msub_setTitle()

    End Sub

    Private Sub frmSql_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        m_objCon.Close()
        g_blnOpen = False
    End Sub

    Private Sub txtSql_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSql.TextChanged
        ' Fires for text set in code as well as typed text, so every place that loads text must
        ' clear the flag afterwards.
        m_blnEdit = True
        Call msub_setTitle()
    End Sub

    Private Sub cmdOpen_Click(sender As System.Object, e As System.EventArgs) Handles cmdOpen.Click
        dlgOpen.InitialDirectory = g_strPath
        If dlgOpen.ShowDialog(Me) = DialogResult.OK Then
            txtSql.Text = System.IO.File.ReadAllText(dlgOpen.FileName)
            g_strOpenFileName = dlgOpen.FileName
            ' Cleared after the Text assignment above for the same reason as in Load.
            m_blnEdit = False
            Call msub_setTitle()
        End If
    End Sub

    Private Sub cmdSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave.Click
        ' 無題のときは保存先を尋ねる
        If String.IsNullOrEmpty(g_strOpenFileName) Then
            dlgSave.InitialDirectory = g_strPath
            If dlgSave.ShowDialog(Me) <> DialogResult.OK Then
                Exit Sub
            End If
            g_strOpenFileName = dlgSave.FileName
        End If
        System.IO.File.WriteAllText(g_strOpenFileName, txtSql.Text)
        m_blnEdit = False
        Call msub_setTitle()
    End Sub

    Private Sub cmdExec_Click(sender As System.Object, e As System.EventArgs) Handles cmdExec.Click
        Dim strTEXT As String
        Dim i As Integer

        ' Whitespace-only SQL counts as empty and never reaches the server.
        If txtSql.Text.Trim.Length = 0 Then
            strTEXT = "SQLが入力されていません" & vbCrLf + _
                "正しい値を入力して下さい"
            MsgBox(strTEXT, vbCritical, "実行エラー")
            Exit Sub
        End If
        Try
            Using objCmd As New MySqlCommand(txtSql.Text, m_objCon)
                ' 登録済みのパラメータを値に結び付ける
                If g_strFieldName IsNot Nothing Then
                    For i = 0 To UBound(g_strFieldName)
                        objCmd.Parameters.AddWithValue("@" & g_strFieldName(i), g_strValue(i))
                    Next i
                End If
                Using objReader As MySqlDataReader = objCmd.ExecuteReader()
                    Call msub_putExcel(objReader)
                End Using
            End Using
        Catch ex As Exception
            ' Connection and SQL errors alike end here, and the form stays usable for the next
            ' run.
            MsgBox(ex.Message, vbCritical, "SQLエラー")
        End Try
    End Sub

    Private Sub cmdProperty_Click(sender As System.Object, e As System.EventArgs) Handles cmdProperty.Click
        Dim strName As New List(Of String)
        Dim strValue() As String
        Dim objMatch As System.Text.RegularExpressions.Match
        Dim i As Integer
        Dim intOld As Integer

        ' SQL の @名前 を出現順に重複なく集める
        For Each objMatch In System.Text.RegularExpressions.Regex.Matches(txtSql.Text, "(?<![@\w])@(\w+)")
            If Not strName.Contains(objMatch.Groups(1).Value) Then
                strName.Add(objMatch.Groups(1).Value)
            End If
        Next objMatch
        If strName.Count = 0 Then
            MsgBox("SQLにパラメータ (@名前) がありません", vbExclamation, "パラメータ")
            Exit Sub
        End If

        ' 同じ名前で登録済みの値は残す
        ReDim strValue(strName.Count - 1)
        For i = 0 To strName.Count - 1
            ' Values are matched by name, not position. For example, old p = "1" and q = "2" with
            ' new SQL using @q and @r gives "2" and "".
            intOld = If(g_strFieldName Is Nothing, -1, Array.IndexOf(g_strFieldName, strName(i)))
            strValue(i) = If(intOld >= 0, g_strValue(intOld), "")
        Next i
        g_strFieldName = strName.ToArray()
        g_strValue = strValue
        ' g_strEdit is reset to one empty slot per name, in the same order as the names.
        ReDim g_strEdit(strName.Count - 1)

        Using objForm As New frmProperty
            ' Modal; Using disposes the dialog once it closes.
            objForm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub cmdVbSource_Click(sender As System.Object, e As System.EventArgs) Handles cmdVbSource.Click
        ' 選択範囲がなければ全体
        g_strVbSource = mfnc_getVbSource(If(txtSql.SelectedText = "", txtSql.Text, txtSql.SelectedText))
        ' Each click opens a new, non-modal window owned by this form, which reads g_strVbSource,
        ' set just before.
        Dim objForm As New frmVbSource
        objForm.Show(Me)
    End Sub

    Private Sub cmdReLogon_Click(sender As System.Object, e As System.EventArgs) Handles cmdReLogon.Click
        Call msub_reLogon()
    End Sub

    Private Sub cmdQuit_Click(sender As System.Object, e As System.EventArgs) Handles cmdQuit.Click
        Me.Close()
    End Sub
#End Region
End Class
