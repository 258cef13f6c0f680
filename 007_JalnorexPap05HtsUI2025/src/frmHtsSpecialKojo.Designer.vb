Option Explicit On

Partial Class frmHtsSpecialKojo
    Inherits Pap05.Framework.UI.FormBase

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbShiken As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents optShiAdvantage As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShiB06x06 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShiB06x07 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents btnOK As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Pap05.Framework.UI.JalnorexButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォームデザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbShiken = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.optShiB06x07 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShiB06x06 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShiAdvantage = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.btnOK = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        CType(Me.gpbShiken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiken.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbShiken
        '
        Me.gpbShiken.Controls.Add(Me.optShiB06x07)
        Me.gpbShiken.Controls.Add(Me.optShiB06x06)
        Me.gpbShiken.Controls.Add(Me.optShiAdvantage)
        Me.gpbShiken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiken.HeaderAppearance = Appearance16
        Me.gpbShiken.Location = New System.Drawing.Point(34, 36)
        Me.gpbShiken.Name = "gpbShiken"
        Me.gpbShiken.Size = New System.Drawing.Size(729, 100)
        Me.gpbShiken.TabIndex = 0
        Me.gpbShiken.Text = "試験研究費"
        '
        'optShiB06x07
        '
        Me.optShiB06x07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShiB06x07.Location = New System.Drawing.Point(12, 72)
        Me.optShiB06x07.Name = "optShiB06x07"
        Me.optShiB06x07.Size = New System.Drawing.Size(650, 20)
        Me.optShiB06x07.TabIndex = 2
        Me.optShiB06x07.Text = "別表六(十)　中小企業者等の試験研究費の額に係る法人税額の特別控除を適用"
        '
        'optShiB06x06
        '
        Me.optShiB06x06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShiB06x06.Location = New System.Drawing.Point(12, 48)
        Me.optShiB06x06.Name = "optShiB06x06"
        Me.optShiB06x06.Size = New System.Drawing.Size(575, 20)
        Me.optShiB06x06.TabIndex = 1
        Me.optShiB06x06.Text = "別表六(九)　一般試験研究費の額に係る法人税額の特別控除を適用"
        '
        'optShiAdvantage
        '
        Me.optShiAdvantage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShiAdvantage.Location = New System.Drawing.Point(12, 24)
        Me.optShiAdvantage.Name = "optShiAdvantage"
        Me.optShiAdvantage.Size = New System.Drawing.Size(634, 20)
        Me.optShiAdvantage.TabIndex = 0
        Me.optShiAdvantage.Text = "有利な方(別表六(九)、別表六(十)を作成する場合に控除額が大きい方を適用します)"
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(164, 16)
        Me.lblFrmTitle.TabIndex = 975
        Me.lblFrmTitle.Text = "法人税額の特別控除額"
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(563, 150)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(96, 28)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(667, 150)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 28)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmHtsSpecialKojo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(789, 198)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Controls.Add(Me.gpbShiken)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsSpecialKojo"
        Me.Text = "法人税額の特別控除額"
        CType(Me.gpbShiken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiken.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
