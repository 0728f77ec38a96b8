<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVbSource
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVbSource))
        Me.lblGauge = New System.Windows.Forms.Label
        Me.lblFigure = New System.Windows.Forms.Label
        Me.lblCover = New System.Windows.Forms.Label
        Me.txtSource = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblGauge
        '
        Me.lblGauge.AutoSize = True
        Me.lblGauge.Location = New System.Drawing.Point(2, 12)
        Me.lblGauge.Name = "lblGauge"
        Me.lblGauge.Size = New System.Drawing.Size(1279, 12)
        Me.lblGauge.TabIndex = 4
        Me.lblGauge.Text = resources.GetString("lblGauge.Text")
        '
        'lblFigure
        '
        Me.lblFigure.AutoSize = True
        Me.lblFigure.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFigure.Location = New System.Drawing.Point(2, 0)
        Me.lblFigure.Name = "lblFigure"
        Me.lblFigure.Size = New System.Drawing.Size(1511, 12)
        Me.lblFigure.TabIndex = 3
        Me.lblFigure.Text = resources.GetString("lblFigure.Text")
        '
        'lblCover
        '
        Me.lblCover.Location = New System.Drawing.Point(667, 0)
        Me.lblCover.Name = "lblCover"
        Me.lblCover.Size = New System.Drawing.Size(23, 51)
        Me.lblCover.TabIndex = 6
        '
        'txtSource
        '
        Me.txtSource.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSource.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSource.Location = New System.Drawing.Point(1, 27)
        Me.txtSource.Multiline = True
        Me.txtSource.Name = "txtSource"
        Me.txtSource.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSource.Size = New System.Drawing.Size(100, 19)
        Me.txtSource.TabIndex = 5
        '
        'frmVbSource
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 403)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.lblCover)
        Me.Controls.Add(Me.lblGauge)
        Me.Controls.Add(Me.lblFigure)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmVbSource"
        Me.Text = "VBソース変換"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblGauge As System.Windows.Forms.Label
    Friend WithEvents lblFigure As System.Windows.Forms.Label
    Friend WithEvents lblCover As System.Windows.Forms.Label
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
End Class
