''' <summary>
''' Drives the parameter dialog and the VB source window from a logged-on frmSql. Each test sets
''' txtSql, clicks a button and answers any modal frmProperty through gfnc_answerModals, whose timer
''' callback runs while ShowDialog waits. The assertions read the dialog's labels and boxes inside
''' the callback, then check the shared g_strValue array, the rows printed by gfnc_exec, or
''' g_strVbSource.
''' </summary>
Public Class ParameterTests
    Inherits SqlFormTest

    ' パラメータ画面の 1 行目に入力して欄を離れる
    Private Shared Sub msub_edit(objProperty As frmProperty, strValue As String)
        ' Focusing the first box, then the second, brackets the edit the way a user's typing and
        ' tabbing would.
        objProperty.txtProperty00.Focus()
        objProperty.txtProperty00.Text = strValue
        objProperty.txtProperty01.Focus()
    End Sub

    ' スクロールバーを動かす (利用者の操作と同じく Scroll イベントが起きる)
    Private Shared Sub msub_scroll(objProperty As frmProperty, intValue As Integer)
        objProperty.VScrollBar1.Value = intValue
        ' Setting Value raises ValueChanged but not Scroll, so the protected OnScroll is invoked
        ' by reflection to raise the Scroll event.
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
            Invoke(objProperty.VScrollBar1, {New ScrollEventArgs(ScrollEventType.ThumbPosition, intValue)})
    End Sub

    <Fact>
    Public Sub Parameters_SetKeepsEdits_CancelDropsThem_ExecBindsThem()
        Dim strShown As New List(Of String)
        gsub_execute("CREATE OR REPLACE TABLE items (name VARCHAR(10), price INT)")
        gsub_execute("INSERT INTO items VALUES ('a', 1), ('b', 2), ('c', 3)")
        g_intRowMax = 100
        ' @p appears twice but is listed once, so the dialog shows p and q.
        m_objSql.txtSql.Text = "SELECT name FROM items WHERE price > @p AND name <> @q AND price >= @p ORDER BY name"

        gfnc_answerModals(Sub() m_objSql.cmdProperty.PerformClick(),
            Sub(objForm)
                Dim objProperty As frmProperty = objForm
                strShown.AddRange({objProperty.lblFieldName00.Text, objProperty.lblFieldName01.Text, objProperty.txtProperty00.Text})
                msub_edit(objProperty, "1")
                objProperty.cmdSet.PerformClick()
            End Sub)
        Assert.Equal({"p", "q", ""}, strShown)
        ' Set keeps the typed "1" for p, and q stays empty.
        Assert.Equal({"1", ""}, g_strValue)

        gfnc_answerModals(Sub() m_objSql.cmdProperty.PerformClick(),
            Sub(objForm)
                Dim objProperty As frmProperty = objForm
                strShown.Add(objProperty.txtProperty00.Text)
                msub_edit(objProperty, "9")
                objProperty.cmdCancel.PerformClick()
            End Sub)
        ' Reopening shows "1" again because values are carried over by name; Cancel discards the
        ' "9".
        Assert.Equal("1", strShown(3))
        Assert.Equal({"1", ""}, g_strValue)

        ' With p = 1 and q = "", the query keeps price > 1 and name <> '', which gives b and c
        ' after the header.
        Assert.Equal({"name", "b", "c"}, gfnc_exec(m_objSql, m_strCaption))
    End Sub

    <Fact>
    Public Sub Parameters_NoneInSql_ShowsMessageAndOpensNothing()
        m_objSql.txtSql.Text = "SELECT 1"
        Assert.Equal({"パラメータ"}, gfnc_answerModals(Sub() m_objSql.cmdProperty.PerformClick()))

        ' 項目名がないまま開いた画面も確定で閉じられる
        g_strFieldName = Nothing
        Dim objProperty As New frmProperty
        objProperty.Show()
        objProperty.cmdSet.PerformClick()
        Assert.True(objProperty.IsDisposed)
    End Sub

    <Fact>
    Public Sub Parameters_MoreThanTwelve_LastReachable_EditSurvivesScrolling()
        Dim strLast As String = Nothing
        Dim strBack As String = Nothing
        ' Fourteen names, a0 to a13, give more rows than the twelve boxes can show.
        m_objSql.txtSql.Text = "SELECT " & String.Join(", ", Enumerable.Range(0, 14).Select(Function(i) "@a" & i))

        gfnc_answerModals(Sub() m_objSql.cmdProperty.PerformClick(),
            Sub(objForm)
                Dim objProperty As frmProperty = objForm
                msub_edit(objProperty, "x")
                ' Maximum - LargeChange + 1 is the largest value a user can reach by dragging, and
                ' there the twelfth row must show a13.
                msub_scroll(objProperty, objProperty.VScrollBar1.Maximum - objProperty.VScrollBar1.LargeChange + 1)
                strLast = objProperty.lblFieldName11.Text
                msub_scroll(objProperty, 0)
                strBack = objProperty.txtProperty00.Text
                objProperty.txtProperty00.Focus()
                objProperty.txtProperty01.Focus()
                objProperty.cmdSet.PerformClick()
            End Sub)
        Assert.Equal("a13", strLast)
        ' The "x" typed before scrolling is still in the first box after scrolling back to the
        ' top.
        Assert.Equal("x", strBack)
        Assert.Equal("x", g_strValue(0))
    End Sub

    <Fact>
    Public Sub VbSource_SelectionOrAll_SplitBeforeCommas()
        m_objSql.txtSql.Text = "SELECT a, ""b""" & vbCrLf & "FROM t"
        m_objSql.cmdVbSource.PerformClick()
        ' The quotes around b are doubled, the comma starts a new piece, and each line's last
        ' piece ends with a space.
        Assert.Equal({"strSQL = """"", "strSQL = strSQL & ""SELECT a""", "strSQL = strSQL & "", """"b"""" """, "strSQL = strSQL & ""FROM t """},
                     gfnc_openForm(Of frmVbSource)().txtSource.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None))
        gfnc_openForm(Of frmVbSource)().Close()

        ' Selects "FROM t", so only the selection is converted.
        m_objSql.txtSql.Select(m_objSql.txtSql.Text.IndexOf("FROM"), 6)
        m_objSql.cmdVbSource.PerformClick()
        Assert.Equal("strSQL = """"" & vbCrLf & "strSQL = strSQL & ""FROM t """, g_strVbSource)
    End Sub
End Class
