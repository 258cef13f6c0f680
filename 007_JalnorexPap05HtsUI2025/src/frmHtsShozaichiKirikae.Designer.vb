<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsShozaichiKirikae
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnAffirmation = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddressOutputKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optAddressOutputKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optAddressOutputKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.pnlAddressOutputKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblAddressOutputKbn1x4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddressOutputKbn1x3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddressOutputKbn1x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddressOutputKbn0x2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddressOutputKbn1x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddressOutputKbn0x1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddressOutputKbn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddressOutputKbnMessage = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlAddressOutputKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(549, 252)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnAffirmation.TabIndex = 3
        Me.btnAffirmation.Text = "確認"
        Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(404, 18)
        Me.lblTitle.TabIndex = 981
        Me.lblTitle.Text = "所在地切替"
        '
        'lblAddressOutputKbn1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbn1.Appearance = Appearance8
        Me.lblAddressOutputKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbn1.Location = New System.Drawing.Point(33, 43)
        Me.lblAddressOutputKbn1.Name = "lblAddressOutputKbn1"
        Me.lblAddressOutputKbn1.Size = New System.Drawing.Size(480, 20)
        Me.lblAddressOutputKbn1.TabIndex = 987
        Me.lblAddressOutputKbn1.Text = "申告書の「所在地」に表示する所在地を切り替えます。"
        '
        'optAddressOutputKbn1
        '
        Me.optAddressOutputKbn1.AutoSize = True
        Me.optAddressOutputKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optAddressOutputKbn1.Location = New System.Drawing.Point(15, 53)
        Me.optAddressOutputKbn1.Name = "optAddressOutputKbn1"
        Me.optAddressOutputKbn1.Size = New System.Drawing.Size(105, 19)
        Me.optAddressOutputKbn1.TabIndex = 2
        Me.optAddressOutputKbn1.TabStop = True
        Me.optAddressOutputKbn1.Text = "事業所住所"
        Me.optAddressOutputKbn1.UseVisualStyleBackColor = True
        '
        'optAddressOutputKbn0
        '
        Me.optAddressOutputKbn0.AutoSize = True
        Me.optAddressOutputKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optAddressOutputKbn0.Location = New System.Drawing.Point(15, 3)
        Me.optAddressOutputKbn0.Name = "optAddressOutputKbn0"
        Me.optAddressOutputKbn0.Size = New System.Drawing.Size(121, 19)
        Me.optAddressOutputKbn0.TabIndex = 1
        Me.optAddressOutputKbn0.TabStop = True
        Me.optAddressOutputKbn0.Text = "法人税納税地"
        Me.optAddressOutputKbn0.UseVisualStyleBackColor = True
        '
        'pnlAddressOutputKbn
        '
        Me.pnlAddressOutputKbn.Controls.Add(Me.lblAddressOutputKbn1x4)
        Me.pnlAddressOutputKbn.Controls.Add(Me.lblAddressOutputKbn1x3)
        Me.pnlAddressOutputKbn.Controls.Add(Me.lblAddressOutputKbn1x2)
        Me.pnlAddressOutputKbn.Controls.Add(Me.lblAddressOutputKbn0x2)
        Me.pnlAddressOutputKbn.Controls.Add(Me.lblAddressOutputKbn1x1)
        Me.pnlAddressOutputKbn.Controls.Add(Me.lblAddressOutputKbn0x1)
        Me.pnlAddressOutputKbn.Controls.Add(Me.optAddressOutputKbn0)
        Me.pnlAddressOutputKbn.Controls.Add(Me.optAddressOutputKbn1)
        Me.pnlAddressOutputKbn.Location = New System.Drawing.Point(33, 89)
        Me.pnlAddressOutputKbn.Name = "pnlAddressOutputKbn"
        Me.pnlAddressOutputKbn.Size = New System.Drawing.Size(605, 135)
        Me.pnlAddressOutputKbn.TabIndex = 0
        '
        'lblAddressOutputKbn1x4
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbn1x4.Appearance = Appearance10
        Me.lblAddressOutputKbn1x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbn1x4.Location = New System.Drawing.Point(143, 108)
        Me.lblAddressOutputKbn1x4.Name = "lblAddressOutputKbn1x4"
        Me.lblAddressOutputKbn1x4.Size = New System.Drawing.Size(460, 20)
        Me.lblAddressOutputKbn1x4.TabIndex = 1003
        Me.lblAddressOutputKbn1x4.Text = "本社がある都道府県・市町村の場合は、下段は表示されません。"
        '
        'lblAddressOutputKbn1x3
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbn1x3.Appearance = Appearance11
        Me.lblAddressOutputKbn1x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbn1x3.Location = New System.Drawing.Point(143, 90)
        Me.lblAddressOutputKbn1x3.Name = "lblAddressOutputKbn1x3"
        Me.lblAddressOutputKbn1x3.Size = New System.Drawing.Size(309, 20)
        Me.lblAddressOutputKbn1x3.TabIndex = 1002
        Me.lblAddressOutputKbn1x3.Text = "が表示されます。"
        '
        'lblAddressOutputKbn1x2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbn1x2.Appearance = Appearance2
        Me.lblAddressOutputKbn1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbn1x2.Location = New System.Drawing.Point(143, 72)
        Me.lblAddressOutputKbn1x2.Name = "lblAddressOutputKbn1x2"
        Me.lblAddressOutputKbn1x2.Size = New System.Drawing.Size(398, 20)
        Me.lblAddressOutputKbn1x2.TabIndex = 1001
        Me.lblAddressOutputKbn1x2.Text = "下段に『事業所情報登録・訂正』の本社の「所在地」"
        '
        'lblAddressOutputKbn0x2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbn0x2.Appearance = Appearance1
        Me.lblAddressOutputKbn0x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbn0x2.Location = New System.Drawing.Point(143, 22)
        Me.lblAddressOutputKbn0x2.Name = "lblAddressOutputKbn0x2"
        Me.lblAddressOutputKbn0x2.Size = New System.Drawing.Size(309, 20)
        Me.lblAddressOutputKbn0x2.TabIndex = 1000
        Me.lblAddressOutputKbn0x2.Text = "が表示されます。"
        '
        'lblAddressOutputKbn1x1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbn1x1.Appearance = Appearance3
        Me.lblAddressOutputKbn1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbn1x1.Location = New System.Drawing.Point(143, 54)
        Me.lblAddressOutputKbn1x1.Name = "lblAddressOutputKbn1x1"
        Me.lblAddressOutputKbn1x1.Size = New System.Drawing.Size(460, 20)
        Me.lblAddressOutputKbn1x1.TabIndex = 999
        Me.lblAddressOutputKbn1x1.Text = "上段に『事業所情報登録・訂正』の該当する事業所の「所在地」"
        '
        'lblAddressOutputKbn0x1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbn0x1.Appearance = Appearance4
        Me.lblAddressOutputKbn0x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbn0x1.Location = New System.Drawing.Point(143, 4)
        Me.lblAddressOutputKbn0x1.Name = "lblAddressOutputKbn0x1"
        Me.lblAddressOutputKbn0x1.Size = New System.Drawing.Size(424, 20)
        Me.lblAddressOutputKbn0x1.TabIndex = 998
        Me.lblAddressOutputKbn0x1.Text = "『顧問先基本情報』【顧問先・代表者】の「事業所所在地」"
        '
        'lblAddressOutputKbn2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbn2.Appearance = Appearance5
        Me.lblAddressOutputKbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbn2.Location = New System.Drawing.Point(33, 61)
        Me.lblAddressOutputKbn2.Name = "lblAddressOutputKbn2"
        Me.lblAddressOutputKbn2.Size = New System.Drawing.Size(525, 20)
        Me.lblAddressOutputKbn2.TabIndex = 988
        Me.lblAddressOutputKbn2.Text = "すべての都道府県・市町村の申告書の「所在地」が切り替わります。"
        '
        'lblAddressOutputKbnMessage
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblAddressOutputKbnMessage.Appearance = Appearance6
        Me.lblAddressOutputKbnMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressOutputKbnMessage.Location = New System.Drawing.Point(33, 229)
        Me.lblAddressOutputKbnMessage.Name = "lblAddressOutputKbnMessage"
        Me.lblAddressOutputKbnMessage.Size = New System.Drawing.Size(525, 20)
        Me.lblAddressOutputKbnMessage.TabIndex = 989
        Me.lblAddressOutputKbnMessage.Text = "※出力処理の「印刷所在地の選択」と連動しています。"
        '
        'frmHtsShozaichiKirikae
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(654, 301)
        Me.Controls.Add(Me.lblAddressOutputKbnMessage)
        Me.Controls.Add(Me.lblAddressOutputKbn2)
        Me.Controls.Add(Me.pnlAddressOutputKbn)
        Me.Controls.Add(Me.lblAddressOutputKbn1)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsShozaichiKirikae"
        Me.Text = "所在地切替"
        Me.pnlAddressOutputKbn.ResumeLayout(False)
        Me.pnlAddressOutputKbn.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAffirmation As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressOutputKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents optAddressOutputKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optAddressOutputKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlAddressOutputKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblAddressOutputKbn1x1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressOutputKbn0x1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressOutputKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressOutputKbn0x2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressOutputKbn1x4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressOutputKbn1x3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressOutputKbn1x2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddressOutputKbnMessage As Jalnorex.Pap05.Framework.UI.JalnorexLabel

End Class
