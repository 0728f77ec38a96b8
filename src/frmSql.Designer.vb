<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSql
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtSql = New System.Windows.Forms.TextBox()
        Me.cmdOpen = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdExec = New System.Windows.Forms.Button()
        Me.cmdProperty = New System.Windows.Forms.Button()
        Me.cmdVbSource = New System.Windows.Forms.Button()
        Me.cmdReLogon = New System.Windows.Forms.Button()
        Me.cmdQuit = New System.Windows.Forms.Button()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'txtSql
        '
        Me.txtSql.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSql.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSql.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSql.Location = New System.Drawing.Point(5, 45)
        Me.txtSql.Multiline = True
        Me.txtSql.Name = "txtSql"
        Me.txtSql.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSql.Size = New System.Drawing.Size(630, 380)
        Me.txtSql.TabIndex = 0
        Me.txtSql.WordWrap = False
        '
        'cmdOpen
        '
        Me.cmdOpen.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdOpen.Location = New System.Drawing.Point(5, 5)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(85, 34)
        Me.cmdOpen.TabIndex = 1
        Me.cmdOpen.Text = "開く"
        Me.cmdOpen.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(95, 5)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(85, 34)
        Me.cmdSave.TabIndex = 2
        Me.cmdSave.Text = "保存"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdExec
        '
        Me.cmdExec.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdExec.Location = New System.Drawing.Point(185, 5)
        Me.cmdExec.Name = "cmdExec"
        Me.cmdExec.Size = New System.Drawing.Size(85, 34)
        Me.cmdExec.TabIndex = 3
        Me.cmdExec.Text = "実行"
        Me.cmdExec.UseVisualStyleBackColor = True
        '
        'cmdProperty
        '
        Me.cmdProperty.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdProperty.Location = New System.Drawing.Point(275, 5)
        Me.cmdProperty.Name = "cmdProperty"
        Me.cmdProperty.Size = New System.Drawing.Size(85, 34)
        Me.cmdProperty.TabIndex = 4
        Me.cmdProperty.Text = "パラメータ"
        Me.cmdProperty.UseVisualStyleBackColor = True
        '
        'cmdVbSource
        '
        Me.cmdVbSource.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdVbSource.Location = New System.Drawing.Point(365, 5)
        Me.cmdVbSource.Name = "cmdVbSource"
        Me.cmdVbSource.Size = New System.Drawing.Size(85, 34)
        Me.cmdVbSource.TabIndex = 5
        Me.cmdVbSource.Text = "VBソース"
        Me.cmdVbSource.UseVisualStyleBackColor = True
        '
        'cmdReLogon
        '
        Me.cmdReLogon.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdReLogon.Location = New System.Drawing.Point(455, 5)
        Me.cmdReLogon.Name = "cmdReLogon"
        Me.cmdReLogon.Size = New System.Drawing.Size(85, 34)
        Me.cmdReLogon.TabIndex = 6
        Me.cmdReLogon.Text = "再接続"
        Me.cmdReLogon.UseVisualStyleBackColor = True
        '
        'cmdQuit
        '
        Me.cmdQuit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdQuit.Location = New System.Drawing.Point(550, 5)
        Me.cmdQuit.Name = "cmdQuit"
        Me.cmdQuit.Size = New System.Drawing.Size(85, 34)
        Me.cmdQuit.TabIndex = 7
        Me.cmdQuit.Text = "終了"
        Me.cmdQuit.UseVisualStyleBackColor = True
        '
        'dlgOpen
        '
        Me.dlgOpen.Filter = "SQL ファイル (*.sql)|*.sql|すべてのファイル (*.*)|*.*"
        '
        'dlgSave
        '
        Me.dlgSave.Filter = "SQL ファイル (*.sql)|*.sql|すべてのファイル (*.*)|*.*"
        '
        'frmSql
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 430)
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.cmdReLogon)
        Me.Controls.Add(Me.cmdVbSource)
        Me.Controls.Add(Me.cmdProperty)
        Me.Controls.Add(Me.cmdExec)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.txtSql)
        Me.Name = "frmSql"
        Me.Text = "SQL to Excel Output"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSql As System.Windows.Forms.TextBox
    Friend WithEvents cmdOpen As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdExec As System.Windows.Forms.Button
    Friend WithEvents cmdProperty As System.Windows.Forms.Button
    Friend WithEvents cmdVbSource As System.Windows.Forms.Button
    Friend WithEvents cmdReLogon As System.Windows.Forms.Button
    Friend WithEvents cmdQuit As System.Windows.Forms.Button
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog

End Class
