<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The tests share forms and globals, so parallel runs are disabled for the assembly and
''' FormTest.Dispose resets state after each test.
''' </summary>
Public Class LogonTests
    Inherits FormTest

    <Fact>
    Public Sub Logon_AllFourFields_OpensConnectedMainWindow_QuitCloses()
        ' An empty list means no message box appeared during logon.
        Assert.Empty(gfnc_logon())
        Dim objSql As frmSql = gfnc_openForm(Of frmSql)()
        Assert.NotNull(objSql)
        Assert.Null(gfnc_openForm(Of frmLogon)())
        Assert.True(g_blnOpen)
        ' The bracketed part is user@database:server, taken from the values entered at logon.
        Assert.Equal("(無題) - SQL to Excel Output [ root@test:" & g_strServer & " ]", objSql.Text)

        objSql.txtSql.Text = "SELECT 1"
        Assert.Equal("(無題) (編集) - SQL to Excel Output [ root@test:" & g_strServer & " ]", objSql.Text)

        objSql.cmdQuit.PerformClick()
        ' Quit goes through frmSql_FormClosed, which clears the flag.
        Assert.False(g_blnOpen)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Logon_EmptyField_ShowsMessageAndOpensNothing()
        Assert.Equal({"ログインエラー"}, gfnc_logon(""))
        Assert.Null(gfnc_openForm(Of frmSql)())
        Assert.NotNull(gfnc_openForm(Of frmLogon)())
    End Sub

    <Fact>
    Public Sub Logon_Refused_ComesBackToLogonWithEntries()
        ' A wrong password reaches the server, so the error comes from frmSql_Load's failed Open,
        ' which then returns to logon with the entries kept.
        Assert.Equal({"接続エラー"}, gfnc_logon("wrong"))
        Assert.Null(gfnc_openForm(Of frmSql)())
        Assert.False(g_blnOpen)
        Dim objLogon As frmLogon = gfnc_openForm(Of frmLogon)()
        Assert.Equal({"root", "test", g_strServer}, {objLogon.txtUID.Text, objLogon.txtDBN.Text, objLogon.txtSVR.Text})
    End Sub

    <Fact>
    Public Sub ReLogon_ClosesConnectionAndRestoresEntries()
        gfnc_logon()
        gfnc_openForm(Of frmSql)().cmdReLogon.PerformClick()
        ' Lets queued window messages run before the open forms are counted.
        Application.DoEvents()
        Assert.Null(gfnc_openForm(Of frmSql)())
        Assert.False(g_blnOpen)
        Dim objLogon As frmLogon = gfnc_openForm(Of frmLogon)()
        ' The password box comes back empty while the other three entries are restored.
        Assert.Equal({"root", "", "test", g_strServer}, {objLogon.txtUID.Text, objLogon.txtPWD.Text, objLogon.txtDBN.Text, objLogon.txtSVR.Text})
    End Sub

    <Fact>
    Public Sub SetTitle_UntitledForNothingOrBlank_EditMarkAfterName()
        Using objForm As New Form
            gsub_setTitle(objForm, "P", Nothing, False, "c")
            Assert.Equal("(無題) - P [ c ]", objForm.Text)
            ' A blank name counts as untitled, just like Nothing.
            gsub_setTitle(objForm, "P", " ", True, "c")
            Assert.Equal("(無題) (編集) - P [ c ]", objForm.Text)
            gsub_setTitle(objForm, "P", "a.sql", True, "c")
            Assert.Equal("a.sql (編集) - P [ c ]", objForm.Text)
        End Using
    End Sub
End Class
