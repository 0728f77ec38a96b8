<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProperty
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
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.txtProperty01 = New System.Windows.Forms.TextBox()
        Me.txtProperty02 = New System.Windows.Forms.TextBox()
        Me.txtProperty03 = New System.Windows.Forms.TextBox()
        Me.txtProperty04 = New System.Windows.Forms.TextBox()
        Me.txtProperty05 = New System.Windows.Forms.TextBox()
        Me.txtProperty06 = New System.Windows.Forms.TextBox()
        Me.txtProperty07 = New System.Windows.Forms.TextBox()
        Me.txtProperty08 = New System.Windows.Forms.TextBox()
        Me.txtProperty09 = New System.Windows.Forms.TextBox()
        Me.txtProperty10 = New System.Windows.Forms.TextBox()
        Me.txtProperty11 = New System.Windows.Forms.TextBox()
        Me.txtProperty00 = New System.Windows.Forms.TextBox()
        Me.cmdSet = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.lblNo00 = New System.Windows.Forms.Label()
        Me.lblNo01 = New System.Windows.Forms.Label()
        Me.lblNo02 = New System.Windows.Forms.Label()
        Me.lblNo03 = New System.Windows.Forms.Label()
        Me.lblNo04 = New System.Windows.Forms.Label()
        Me.lblNo05 = New System.Windows.Forms.Label()
        Me.lblNo06 = New System.Windows.Forms.Label()
        Me.lblNo07 = New System.Windows.Forms.Label()
        Me.lblNo08 = New System.Windows.Forms.Label()
        Me.lblNo09 = New System.Windows.Forms.Label()
        Me.lblNo10 = New System.Windows.Forms.Label()
        Me.lblNo11 = New System.Windows.Forms.Label()
        Me.lblFieldName11 = New System.Windows.Forms.Label()
        Me.lblFieldName10 = New System.Windows.Forms.Label()
        Me.lblFieldName09 = New System.Windows.Forms.Label()
        Me.lblFieldName08 = New System.Windows.Forms.Label()
        Me.lblFieldName07 = New System.Windows.Forms.Label()
        Me.lblFieldName06 = New System.Windows.Forms.Label()
        Me.lblFieldName05 = New System.Windows.Forms.Label()
        Me.lblFieldName04 = New System.Windows.Forms.Label()
        Me.lblFieldName03 = New System.Windows.Forms.Label()
        Me.lblFieldName02 = New System.Windows.Forms.Label()
        Me.lblFieldName01 = New System.Windows.Forms.Label()
        Me.lblFieldName00 = New System.Windows.Forms.Label()
        Me.lblBase00 = New System.Windows.Forms.Label()
        Me.lblBase01 = New System.Windows.Forms.Label()
        Me.lblBase02 = New System.Windows.Forms.Label()
        Me.lblBase03 = New System.Windows.Forms.Label()
        Me.lblBase04 = New System.Windows.Forms.Label()
        Me.lblBase05 = New System.Windows.Forms.Label()
        Me.lblBase06 = New System.Windows.Forms.Label()
        Me.lblBase07 = New System.Windows.Forms.Label()
        Me.lblBase08 = New System.Windows.Forms.Label()
        Me.lblBase09 = New System.Windows.Forms.Label()
        Me.lblBase10 = New System.Windows.Forms.Label()
        Me.lblBase11 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(433, 4)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(19, 300)
        Me.VScrollBar1.TabIndex = 12
        '
        'txtProperty01
        '
        Me.txtProperty01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty01.Location = New System.Drawing.Point(239, 31)
        Me.txtProperty01.Name = "txtProperty01"
        Me.txtProperty01.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty01.TabIndex = 1
        '
        'txtProperty02
        '
        Me.txtProperty02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty02.Location = New System.Drawing.Point(239, 56)
        Me.txtProperty02.Name = "txtProperty02"
        Me.txtProperty02.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty02.TabIndex = 2
        '
        'txtProperty03
        '
        Me.txtProperty03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty03.Location = New System.Drawing.Point(239, 81)
        Me.txtProperty03.Name = "txtProperty03"
        Me.txtProperty03.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty03.TabIndex = 3
        '
        'txtProperty04
        '
        Me.txtProperty04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty04.Location = New System.Drawing.Point(239, 106)
        Me.txtProperty04.Name = "txtProperty04"
        Me.txtProperty04.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty04.TabIndex = 4
        '
        'txtProperty05
        '
        Me.txtProperty05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty05.Location = New System.Drawing.Point(239, 131)
        Me.txtProperty05.Name = "txtProperty05"
        Me.txtProperty05.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty05.TabIndex = 5
        '
        'txtProperty06
        '
        Me.txtProperty06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty06.Location = New System.Drawing.Point(239, 156)
        Me.txtProperty06.Name = "txtProperty06"
        Me.txtProperty06.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty06.TabIndex = 6
        '
        'txtProperty07
        '
        Me.txtProperty07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty07.Location = New System.Drawing.Point(239, 181)
        Me.txtProperty07.Name = "txtProperty07"
        Me.txtProperty07.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty07.TabIndex = 7
        '
        'txtProperty08
        '
        Me.txtProperty08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty08.Location = New System.Drawing.Point(239, 206)
        Me.txtProperty08.Name = "txtProperty08"
        Me.txtProperty08.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty08.TabIndex = 8
        '
        'txtProperty09
        '
        Me.txtProperty09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty09.Location = New System.Drawing.Point(239, 231)
        Me.txtProperty09.Name = "txtProperty09"
        Me.txtProperty09.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty09.TabIndex = 9
        '
        'txtProperty10
        '
        Me.txtProperty10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty10.Location = New System.Drawing.Point(239, 256)
        Me.txtProperty10.Name = "txtProperty10"
        Me.txtProperty10.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty10.TabIndex = 10
        '
        'txtProperty11
        '
        Me.txtProperty11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty11.Location = New System.Drawing.Point(239, 281)
        Me.txtProperty11.Name = "txtProperty11"
        Me.txtProperty11.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty11.TabIndex = 11
        '
        'txtProperty00
        '
        Me.txtProperty00.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProperty00.Location = New System.Drawing.Point(239, 6)
        Me.txtProperty00.Name = "txtProperty00"
        Me.txtProperty00.Size = New System.Drawing.Size(192, 23)
        Me.txtProperty00.TabIndex = 0
        '
        'cmdSet
        '
        Me.cmdSet.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdSet.Location = New System.Drawing.Point(5, 314)
        Me.cmdSet.Name = "cmdSet"
        Me.cmdSet.Size = New System.Drawing.Size(75, 23)
        Me.cmdSet.TabIndex = 13
        Me.cmdSet.Text = "設定"
        Me.cmdSet.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(377, 314)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 14
        Me.cmdCancel.Text = "キャンセル"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lblNo00
        '
        Me.lblNo00.AutoSize = True
        Me.lblNo00.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo00.Location = New System.Drawing.Point(12, 9)
        Me.lblNo00.Name = "lblNo00"
        Me.lblNo00.Size = New System.Drawing.Size(24, 16)
        Me.lblNo00.TabIndex = 15
        Me.lblNo00.Text = "00"
        '
        'lblNo01
        '
        Me.lblNo01.AutoSize = True
        Me.lblNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo01.Location = New System.Drawing.Point(12, 34)
        Me.lblNo01.Name = "lblNo01"
        Me.lblNo01.Size = New System.Drawing.Size(24, 16)
        Me.lblNo01.TabIndex = 16
        Me.lblNo01.Text = "01"
        '
        'lblNo02
        '
        Me.lblNo02.AutoSize = True
        Me.lblNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo02.Location = New System.Drawing.Point(12, 59)
        Me.lblNo02.Name = "lblNo02"
        Me.lblNo02.Size = New System.Drawing.Size(24, 16)
        Me.lblNo02.TabIndex = 17
        Me.lblNo02.Text = "02"
        '
        'lblNo03
        '
        Me.lblNo03.AutoSize = True
        Me.lblNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo03.Location = New System.Drawing.Point(12, 84)
        Me.lblNo03.Name = "lblNo03"
        Me.lblNo03.Size = New System.Drawing.Size(24, 16)
        Me.lblNo03.TabIndex = 18
        Me.lblNo03.Text = "03"
        '
        'lblNo04
        '
        Me.lblNo04.AutoSize = True
        Me.lblNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo04.Location = New System.Drawing.Point(12, 109)
        Me.lblNo04.Name = "lblNo04"
        Me.lblNo04.Size = New System.Drawing.Size(24, 16)
        Me.lblNo04.TabIndex = 19
        Me.lblNo04.Text = "04"
        '
        'lblNo05
        '
        Me.lblNo05.AutoSize = True
        Me.lblNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo05.Location = New System.Drawing.Point(12, 134)
        Me.lblNo05.Name = "lblNo05"
        Me.lblNo05.Size = New System.Drawing.Size(24, 16)
        Me.lblNo05.TabIndex = 20
        Me.lblNo05.Text = "05"
        '
        'lblNo06
        '
        Me.lblNo06.AutoSize = True
        Me.lblNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo06.Location = New System.Drawing.Point(12, 159)
        Me.lblNo06.Name = "lblNo06"
        Me.lblNo06.Size = New System.Drawing.Size(24, 16)
        Me.lblNo06.TabIndex = 21
        Me.lblNo06.Text = "06"
        '
        'lblNo07
        '
        Me.lblNo07.AutoSize = True
        Me.lblNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo07.Location = New System.Drawing.Point(12, 184)
        Me.lblNo07.Name = "lblNo07"
        Me.lblNo07.Size = New System.Drawing.Size(24, 16)
        Me.lblNo07.TabIndex = 22
        Me.lblNo07.Text = "07"
        '
        'lblNo08
        '
        Me.lblNo08.AutoSize = True
        Me.lblNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo08.Location = New System.Drawing.Point(12, 209)
        Me.lblNo08.Name = "lblNo08"
        Me.lblNo08.Size = New System.Drawing.Size(24, 16)
        Me.lblNo08.TabIndex = 23
        Me.lblNo08.Text = "08"
        '
        'lblNo09
        '
        Me.lblNo09.AutoSize = True
        Me.lblNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo09.Location = New System.Drawing.Point(12, 234)
        Me.lblNo09.Name = "lblNo09"
        Me.lblNo09.Size = New System.Drawing.Size(24, 16)
        Me.lblNo09.TabIndex = 24
        Me.lblNo09.Text = "09"
        '
        'lblNo10
        '
        Me.lblNo10.AutoSize = True
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(12, 259)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(24, 16)
        Me.lblNo10.TabIndex = 25
        Me.lblNo10.Text = "10"
        '
        'lblNo11
        '
        Me.lblNo11.AutoSize = True
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(12, 284)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(24, 16)
        Me.lblNo11.TabIndex = 26
        Me.lblNo11.Text = "11"
        '
        'lblFieldName11
        '
        Me.lblFieldName11.AutoSize = True
        Me.lblFieldName11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName11.Location = New System.Drawing.Point(42, 284)
        Me.lblFieldName11.Name = "lblFieldName11"
        Me.lblFieldName11.Size = New System.Drawing.Size(64, 16)
        Me.lblFieldName11.TabIndex = 38
        Me.lblFieldName11.Text = "Label11"
        '
        'lblFieldName10
        '
        Me.lblFieldName10.AutoSize = True
        Me.lblFieldName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName10.Location = New System.Drawing.Point(42, 259)
        Me.lblFieldName10.Name = "lblFieldName10"
        Me.lblFieldName10.Size = New System.Drawing.Size(64, 16)
        Me.lblFieldName10.TabIndex = 37
        Me.lblFieldName10.Text = "Label10"
        '
        'lblFieldName09
        '
        Me.lblFieldName09.AutoSize = True
        Me.lblFieldName09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName09.Location = New System.Drawing.Point(42, 234)
        Me.lblFieldName09.Name = "lblFieldName09"
        Me.lblFieldName09.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName09.TabIndex = 36
        Me.lblFieldName09.Text = "Label9"
        '
        'lblFieldName08
        '
        Me.lblFieldName08.AutoSize = True
        Me.lblFieldName08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName08.Location = New System.Drawing.Point(42, 209)
        Me.lblFieldName08.Name = "lblFieldName08"
        Me.lblFieldName08.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName08.TabIndex = 35
        Me.lblFieldName08.Text = "Label8"
        '
        'lblFieldName07
        '
        Me.lblFieldName07.AutoSize = True
        Me.lblFieldName07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName07.Location = New System.Drawing.Point(42, 184)
        Me.lblFieldName07.Name = "lblFieldName07"
        Me.lblFieldName07.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName07.TabIndex = 34
        Me.lblFieldName07.Text = "Label7"
        '
        'lblFieldName06
        '
        Me.lblFieldName06.AutoSize = True
        Me.lblFieldName06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName06.Location = New System.Drawing.Point(42, 159)
        Me.lblFieldName06.Name = "lblFieldName06"
        Me.lblFieldName06.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName06.TabIndex = 33
        Me.lblFieldName06.Text = "Label6"
        '
        'lblFieldName05
        '
        Me.lblFieldName05.AutoSize = True
        Me.lblFieldName05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName05.Location = New System.Drawing.Point(42, 134)
        Me.lblFieldName05.Name = "lblFieldName05"
        Me.lblFieldName05.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName05.TabIndex = 32
        Me.lblFieldName05.Text = "Label5"
        '
        'lblFieldName04
        '
        Me.lblFieldName04.AutoSize = True
        Me.lblFieldName04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName04.Location = New System.Drawing.Point(42, 109)
        Me.lblFieldName04.Name = "lblFieldName04"
        Me.lblFieldName04.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName04.TabIndex = 31
        Me.lblFieldName04.Text = "Label4"
        '
        'lblFieldName03
        '
        Me.lblFieldName03.AutoSize = True
        Me.lblFieldName03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName03.Location = New System.Drawing.Point(42, 84)
        Me.lblFieldName03.Name = "lblFieldName03"
        Me.lblFieldName03.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName03.TabIndex = 30
        Me.lblFieldName03.Text = "Label3"
        '
        'lblFieldName02
        '
        Me.lblFieldName02.AutoSize = True
        Me.lblFieldName02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName02.Location = New System.Drawing.Point(42, 59)
        Me.lblFieldName02.Name = "lblFieldName02"
        Me.lblFieldName02.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName02.TabIndex = 29
        Me.lblFieldName02.Text = "Label2"
        '
        'lblFieldName01
        '
        Me.lblFieldName01.AutoSize = True
        Me.lblFieldName01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName01.Location = New System.Drawing.Point(42, 34)
        Me.lblFieldName01.Name = "lblFieldName01"
        Me.lblFieldName01.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName01.TabIndex = 28
        Me.lblFieldName01.Text = "Label1"
        '
        'lblFieldName00
        '
        Me.lblFieldName00.AutoSize = True
        Me.lblFieldName00.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFieldName00.Location = New System.Drawing.Point(42, 9)
        Me.lblFieldName00.Name = "lblFieldName00"
        Me.lblFieldName00.Size = New System.Drawing.Size(56, 16)
        Me.lblFieldName00.TabIndex = 27
        Me.lblFieldName00.Text = "Label0"
        '
        'lblBase00
        '
        Me.lblBase00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase00.Location = New System.Drawing.Point(3, 5)
        Me.lblBase00.Name = "lblBase00"
        Me.lblBase00.Size = New System.Drawing.Size(430, 25)
        Me.lblBase00.TabIndex = 39
        '
        'lblBase01
        '
        Me.lblBase01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase01.Location = New System.Drawing.Point(3, 30)
        Me.lblBase01.Name = "lblBase01"
        Me.lblBase01.Size = New System.Drawing.Size(430, 25)
        Me.lblBase01.TabIndex = 40
        '
        'lblBase02
        '
        Me.lblBase02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase02.Location = New System.Drawing.Point(3, 55)
        Me.lblBase02.Name = "lblBase02"
        Me.lblBase02.Size = New System.Drawing.Size(430, 25)
        Me.lblBase02.TabIndex = 41
        '
        'lblBase03
        '
        Me.lblBase03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase03.Location = New System.Drawing.Point(3, 80)
        Me.lblBase03.Name = "lblBase03"
        Me.lblBase03.Size = New System.Drawing.Size(430, 25)
        Me.lblBase03.TabIndex = 42
        '
        'lblBase04
        '
        Me.lblBase04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase04.Location = New System.Drawing.Point(3, 105)
        Me.lblBase04.Name = "lblBase04"
        Me.lblBase04.Size = New System.Drawing.Size(430, 25)
        Me.lblBase04.TabIndex = 43
        '
        'lblBase05
        '
        Me.lblBase05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase05.Location = New System.Drawing.Point(3, 130)
        Me.lblBase05.Name = "lblBase05"
        Me.lblBase05.Size = New System.Drawing.Size(430, 25)
        Me.lblBase05.TabIndex = 44
        '
        'lblBase06
        '
        Me.lblBase06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase06.Location = New System.Drawing.Point(3, 155)
        Me.lblBase06.Name = "lblBase06"
        Me.lblBase06.Size = New System.Drawing.Size(430, 25)
        Me.lblBase06.TabIndex = 45
        '
        'lblBase07
        '
        Me.lblBase07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase07.Location = New System.Drawing.Point(3, 180)
        Me.lblBase07.Name = "lblBase07"
        Me.lblBase07.Size = New System.Drawing.Size(430, 25)
        Me.lblBase07.TabIndex = 46
        '
        'lblBase08
        '
        Me.lblBase08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase08.Location = New System.Drawing.Point(3, 205)
        Me.lblBase08.Name = "lblBase08"
        Me.lblBase08.Size = New System.Drawing.Size(430, 25)
        Me.lblBase08.TabIndex = 47
        '
        'lblBase09
        '
        Me.lblBase09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase09.Location = New System.Drawing.Point(3, 230)
        Me.lblBase09.Name = "lblBase09"
        Me.lblBase09.Size = New System.Drawing.Size(430, 25)
        Me.lblBase09.TabIndex = 48
        '
        'lblBase10
        '
        Me.lblBase10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase10.Location = New System.Drawing.Point(3, 254)
        Me.lblBase10.Name = "lblBase10"
        Me.lblBase10.Size = New System.Drawing.Size(430, 25)
        Me.lblBase10.TabIndex = 49
        '
        'lblBase11
        '
        Me.lblBase11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBase11.Location = New System.Drawing.Point(3, 279)
        Me.lblBase11.Name = "lblBase11"
        Me.lblBase11.Size = New System.Drawing.Size(430, 25)
        Me.lblBase11.TabIndex = 50
        '
        'frmProperty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 343)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblFieldName11)
        Me.Controls.Add(Me.lblFieldName10)
        Me.Controls.Add(Me.lblFieldName09)
        Me.Controls.Add(Me.lblFieldName08)
        Me.Controls.Add(Me.lblFieldName07)
        Me.Controls.Add(Me.lblFieldName06)
        Me.Controls.Add(Me.lblFieldName05)
        Me.Controls.Add(Me.lblFieldName04)
        Me.Controls.Add(Me.lblFieldName03)
        Me.Controls.Add(Me.lblFieldName02)
        Me.Controls.Add(Me.lblFieldName01)
        Me.Controls.Add(Me.lblFieldName00)
        Me.Controls.Add(Me.lblNo11)
        Me.Controls.Add(Me.lblNo10)
        Me.Controls.Add(Me.lblNo09)
        Me.Controls.Add(Me.lblNo08)
        Me.Controls.Add(Me.lblNo07)
        Me.Controls.Add(Me.lblNo06)
        Me.Controls.Add(Me.lblNo05)
        Me.Controls.Add(Me.lblNo04)
        Me.Controls.Add(Me.lblNo03)
        Me.Controls.Add(Me.lblNo02)
        Me.Controls.Add(Me.lblNo01)
        Me.Controls.Add(Me.lblNo00)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSet)
        Me.Controls.Add(Me.txtProperty00)
        Me.Controls.Add(Me.txtProperty11)
        Me.Controls.Add(Me.txtProperty10)
        Me.Controls.Add(Me.txtProperty09)
        Me.Controls.Add(Me.txtProperty08)
        Me.Controls.Add(Me.txtProperty07)
        Me.Controls.Add(Me.txtProperty06)
        Me.Controls.Add(Me.txtProperty05)
        Me.Controls.Add(Me.txtProperty04)
        Me.Controls.Add(Me.txtProperty03)
        Me.Controls.Add(Me.txtProperty02)
        Me.Controls.Add(Me.txtProperty01)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.lblBase00)
        Me.Controls.Add(Me.lblBase01)
        Me.Controls.Add(Me.lblBase02)
        Me.Controls.Add(Me.lblBase03)
        Me.Controls.Add(Me.lblBase04)
        Me.Controls.Add(Me.lblBase06)
        Me.Controls.Add(Me.lblBase07)
        Me.Controls.Add(Me.lblBase08)
        Me.Controls.Add(Me.lblBase09)
        Me.Controls.Add(Me.lblBase10)
        Me.Controls.Add(Me.lblBase11)
        Me.Controls.Add(Me.lblBase05)
        Me.Name = "frmProperty"
        Me.Text = "パラメータ登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents txtProperty01 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty02 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty03 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty04 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty05 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty06 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty07 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty08 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty09 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty10 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty11 As System.Windows.Forms.TextBox
    Friend WithEvents txtProperty00 As System.Windows.Forms.TextBox
    Friend WithEvents cmdSet As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents lblNo00 As System.Windows.Forms.Label
    Friend WithEvents lblNo01 As System.Windows.Forms.Label
    Friend WithEvents lblNo02 As System.Windows.Forms.Label
    Friend WithEvents lblNo03 As System.Windows.Forms.Label
    Friend WithEvents lblNo04 As System.Windows.Forms.Label
    Friend WithEvents lblNo05 As System.Windows.Forms.Label
    Friend WithEvents lblNo06 As System.Windows.Forms.Label
    Friend WithEvents lblNo07 As System.Windows.Forms.Label
    Friend WithEvents lblNo08 As System.Windows.Forms.Label
    Friend WithEvents lblNo09 As System.Windows.Forms.Label
    Friend WithEvents lblNo10 As System.Windows.Forms.Label
    Friend WithEvents lblNo11 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName11 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName10 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName09 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName08 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName07 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName06 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName05 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName04 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName03 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName02 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName01 As System.Windows.Forms.Label
    Friend WithEvents lblFieldName00 As System.Windows.Forms.Label
    Friend WithEvents lblBase00 As System.Windows.Forms.Label
    Friend WithEvents lblBase01 As System.Windows.Forms.Label
    Friend WithEvents lblBase02 As System.Windows.Forms.Label
    Friend WithEvents lblBase03 As System.Windows.Forms.Label
    Friend WithEvents lblBase04 As System.Windows.Forms.Label
    Friend WithEvents lblBase05 As System.Windows.Forms.Label
    Friend WithEvents lblBase06 As System.Windows.Forms.Label
    Friend WithEvents lblBase07 As System.Windows.Forms.Label
    Friend WithEvents lblBase08 As System.Windows.Forms.Label
    Friend WithEvents lblBase09 As System.Windows.Forms.Label
    Friend WithEvents lblBase10 As System.Windows.Forms.Label
    Friend WithEvents lblBase11 As System.Windows.Forms.Label
End Class
