''' <summary>
''' Runs the execute, save and open buttons of a logged-on frmSql against the test database. Tables
''' are rebuilt through gsub_execute, and gfnc_exec captures the Excel output as tab-joined lines on
''' standard output together with the captions of any message boxes. Saves and opens go through a
''' temporary folder, with the file dialogs answered by a callback.
''' </summary>
Public Class SqlTests
    Inherits SqlFormTest

    <Fact>
    Public Sub Exec_PutsFieldNamesAndRowsIntoExcel_UpToRowMax()
        gsub_execute("CREATE OR REPLACE TABLE items (id INT, name VARCHAR(10))")
        gsub_execute("INSERT INTO items VALUES (1, 'a'), (2, NULL), (3, 'c')")
        g_intRowMax = 2
        m_objSql.txtSql.Text = "SELECT id, name FROM items ORDER BY id"
        ' With g_intRowMax = 2, only ids 1 and 2 follow the header; the NULL name leaves its cell
        ' unset, and padding to two columns gives "2" plus a tab.
        Assert.Equal({"id" & vbTab & "name", "1" & vbTab & "a", "2" & vbTab}, gfnc_exec(m_objSql, m_strCaption))
        Assert.Empty(m_strCaption)
    End Sub

    <Fact>
    Public Sub Exec_EmptySql_ShowsMessageAndRunsNothing()
        m_objSql.txtSql.Text = "  "
        ' Nothing is printed because the SQL never runs.
        Assert.Empty(gfnc_exec(m_objSql, m_strCaption))
        Assert.Equal({"実行エラー"}, m_strCaption)
    End Sub

    <Fact>
    Public Sub Exec_SqlError_ShowsMessageAndWindowStaysUsable()
        m_objSql.txtSql.Text = "SELECT * FROM no_such_table"
        Assert.Empty(gfnc_exec(m_objSql, m_strCaption))
        Assert.Equal({"SQLエラー"}, m_strCaption)
        ' The same connection still serves the next query after an error.
        m_objSql.txtSql.Text = "SELECT 7 AS n"
        Assert.Equal({"n", "7"}, gfnc_exec(m_objSql, m_strCaption))
    End Sub

    <Fact>
    Public Sub SaveUntitledThenOpen_WritesAndLoadsFile()
        Dim strDir As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim strFile As String = IO.Path.Combine(strDir, "a.sql")
        Dim strTitle As String = strFile & " - SQL to Excel Output [ root@test:" & g_strServer & " ]"
        Dim objChoose As Action(Of Form) =
            Sub(objDialog)
                ' The file-name box is the dialog's editable combo box; the full path is typed
                ' there and the dialog is accepted.
                objDialog.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = strFile
                CType(objDialog.AcceptButton, Button).PerformClick()
            End Sub
        g_strPath = strDir

        m_objSql.txtSql.Text = "SELECT 1"
        gfnc_answerModals(Sub() m_objSql.cmdSave.PerformClick(), objChoose)
        Assert.Equal("SELECT 1", IO.File.ReadAllText(strFile))
        Assert.Equal(strTitle, m_objSql.Text)

        m_objSql.txtSql.Text = "SELECT 2"
        ' No modal answerer here: a named file must save without asking.
        m_objSql.cmdSave.PerformClick()
        Assert.Equal("SELECT 2", IO.File.ReadAllText(strFile))

        m_objSql.txtSql.Text = ""
        ' Cleared so that Open alone has to set the file name and the title.
        g_strOpenFileName = Nothing
        gfnc_answerModals(Sub() m_objSql.cmdOpen.PerformClick(), objChoose)
        Assert.Equal("SELECT 2", m_objSql.txtSql.Text)
        Assert.Equal(strTitle, m_objSql.Text)
    End Sub
End Class
