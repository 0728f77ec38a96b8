' Collects a user name, password, database and server, checks that none is blank, and stores the
' trimmed values in shared globals. The user name, database and server are also saved under the
' per-user registry key, but the password is not. On load, the form either refills the boxes from
' the globals of an earlier login or restores display settings and saved fields from the registry.
' A successful check shows frmSql and closes this form.
Option Explicit On
Imports Microsoft.Win32

Public Class frmLogon

#Region "定数"
#End Region

#Region "変数"
    ''' <summary>
    ''' Opened under CurrentUser, which every user may write, so each user keeps their own values.
    ''' </summary>
    Dim RegKey As RegistryKey = _
        Registry.CurrentUser.CreateSubKey("Software\App")
#End Region

#Region "列挙体"
#End Region

#Region "関数"

    ''' <summary>
    ''' Returns the folder that holds the running assembly's file, not the current working
    ''' directory.
    ''' </summary>
    Public Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName( _
            System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

    Private Sub cmdLogon_Click(sender As System.Object, e As System.EventArgs) Handles cmdLogon.Click

        ' Only a True result moves on, and that requires all four fields to be non-blank.
        If mfnc_chkConnectString() Then
            frmSql.Show()
            Close()
        End If

    End Sub

    Private Sub cmdQuit_Click(sender As System.Object, e As System.EventArgs) Handles cmdQuit.Click
        Me.Close()
    End Sub

    Private Function mfnc_chkConnectString(Optional strParCON As String = "") As Boolean

        Dim strTEXT As String

        ' Fields are checked in order, and the first blank one ends the check with the default
        ' False. Values accepted before it stay in the globals and registry, so a blank password
        ' still leaves a new user name saved.
        If txtUID.Text.Trim.Length = 0 Then
            strTEXT = "ユーザー名が入力されていません" & vbCrLf + _
                "正しい値を入力して下さい"
            MsgBox(strTEXT, vbCritical, "ログインエラー")
            Exit Function
        End If
        g_strUID = txtUID.Text.Trim
        RegKey.SetValue("strUID_MySql", g_strUID)
        If txtPWD.Text.Trim.Length = 0 Then
            strTEXT = "パスワードが入力されていません" & vbCrLf + _
                "正しい値を入力して下さい"
            MsgBox(strTEXT, vbCritical, "ログインエラー")
            Exit Function
        End If
        ' The password goes only to the global and is never written to the registry.
        g_strPWD = txtPWD.Text.Trim
        If txtDBN.Text.Trim.Length = 0 Then
            strTEXT = "データベース名が入力されていません" & vbCrLf + _
                "正しい値を入力して下さい"
            MsgBox(strTEXT, vbCritical, "ログインエラー")
            Exit Function
        End If
        g_strDBN = txtDBN.Text.Trim
        RegKey.SetValue("strDBN_MySql", g_strDBN)
        If txtSVR.Text.Trim.Length = 0 Then
            strTEXT = "サーバー名が入力されていません" & vbCrLf + _
                "正しい値を入力して下さい"
            MsgBox(strTEXT, vbCritical, "ログインエラー")
            Exit Function
        End If
        g_strSVR = txtSVR.Text.Trim
        RegKey.SetValue("strSVR_MySql", g_strSVR)

        ' Builds a display label, not a connection string; for example, scott, sales and db1 give
        ' "scott@sales:db1".
        g_strViewCON = g_strUID & "@" & g_strDBN & ":" & g_strSVR
        mfnc_chkConnectString = True

    End Function
#End Region

#Region "イベント"

    Private Sub frmLogon_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' A relogon takes its values from the globals and skips the registry; the password box is
        ' left empty in both branches.
        If g_blnReLogon Then
            txtUID.Text = g_strUID
            txtDBN.Text = g_strDBN
            txtSVR.Text = g_strSVR
        Else
            ' 表示行数
            If RegKey.GetValue("intRowMax_MySql") = Nothing Then
                g_intRowMax = gcst_intRowMax
            Else
                g_intRowMax = CInt(RegKey.GetValue("intRowMax_MySql"))
            End If
            ' 表示フォントサイズ
            If RegKey.GetValue("intFontSize_MySql") = Nothing Then
                g_intFontSize = 9
            Else
                g_intFontSize = CInt(RegKey.GetValue("intFontSize_MySql"))
            End If
            ' 格納パス
            If RegKey.GetValue("strPath_MySql") = Nothing Then
                g_strPath = "\\fileserver.example\share\sql"
            Else
                g_strPath = CStr(RegKey.GetValue("strPath_MySql"))
            End If
            ' ユーザーID
            If RegKey.GetValue("strUID_MySql") <> Nothing Then
                txtUID.Text = CStr(RegKey.GetValue("strUID_MySql"))
            End If
            ' データベース名
            If RegKey.GetValue("strDBN_MySql") <> Nothing Then
                txtDBN.Text = CStr(RegKey.GetValue("strDBN_MySql"))
            End If
            ' ホスト名
            If RegKey.GetValue("strSVR_MySql") <> Nothing Then
                txtSVR.Text = CStr(RegKey.GetValue("strSVR_MySql"))
            End If
        End If

    End Sub
#End Region
End Class
