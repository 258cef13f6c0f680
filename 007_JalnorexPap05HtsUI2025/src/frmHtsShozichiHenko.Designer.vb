<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsShozichiHenko
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnAffirmation = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShozichiTeisei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShozichiTeisei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShozichiTeisei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinNozeichiAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinNozeichiTel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinNozeichiTel1 = New Jalnorex.Pap05.Framework.UI.JalnorexTelEditor()
        Me.txtHojinNozeichiAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultMultiLineTextBox()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(518, 230)
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnAffirmation.TabIndex = 2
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
        Me.lblTitle.Text = "所在地訂正"
        '
        'lblShozichiTeisei1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShozichiTeisei1.Appearance = Appearance1
        Me.lblShozichiTeisei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozichiTeisei1.Location = New System.Drawing.Point(33, 43)
        Me.lblShozichiTeisei1.Name = "lblShozichiTeisei1"
        Me.lblShozichiTeisei1.Size = New System.Drawing.Size(587, 20)
        Me.lblShozichiTeisei1.TabIndex = 987
        Me.lblShozichiTeisei1.Text = "訂正する場合は、［Ｆ５］キー（上書切替）を押し、訂正してください。"
        '
        'lblShozichiTeisei2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShozichiTeisei2.Appearance = Appearance2
        Me.lblShozichiTeisei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozichiTeisei2.Location = New System.Drawing.Point(33, 61)
        Me.lblShozichiTeisei2.Name = "lblShozichiTeisei2"
        Me.lblShozichiTeisei2.Size = New System.Drawing.Size(587, 20)
        Me.lblShozichiTeisei2.TabIndex = 988
        Me.lblShozichiTeisei2.Text = "［確認］ボタンを押すと、入力画面に戻ります。"
        '
        'lblShozichiTeisei3
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShozichiTeisei3.Appearance = Appearance3
        Me.lblShozichiTeisei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozichiTeisei3.Location = New System.Drawing.Point(33, 79)
        Me.lblShozichiTeisei3.Name = "lblShozichiTeisei3"
        Me.lblShozichiTeisei3.Size = New System.Drawing.Size(587, 20)
        Me.lblShozichiTeisei3.TabIndex = 989
        Me.lblShozichiTeisei3.Text = "すべての都道府県の第六号様式・第六号様式（その２）の所在地に適用されます。"
        '
        'lblHojinNozeichiAddress1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHojinNozeichiAddress1.Appearance = Appearance4
        Me.lblHojinNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNozeichiAddress1.Location = New System.Drawing.Point(33, 115)
        Me.lblHojinNozeichiAddress1.Name = "lblHojinNozeichiAddress1"
        Me.lblHojinNozeichiAddress1.Size = New System.Drawing.Size(71, 20)
        Me.lblHojinNozeichiAddress1.TabIndex = 990
        Me.lblHojinNozeichiAddress1.Text = "所在地"
        '
        'lblHojinNozeichiTel1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblHojinNozeichiTel1.Appearance = Appearance5
        Me.lblHojinNozeichiTel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNozeichiTel1.Location = New System.Drawing.Point(33, 209)
        Me.lblHojinNozeichiTel1.Name = "lblHojinNozeichiTel1"
        Me.lblHojinNozeichiTel1.Size = New System.Drawing.Size(71, 20)
        Me.lblHojinNozeichiTel1.TabIndex = 992
        Me.lblHojinNozeichiTel1.Text = "電話番号"
        '
        'txtHojinNozeichiTel1
        '
        Me.txtHojinNozeichiTel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiTel1.IsOverWrite = False
        Me.txtHojinNozeichiTel1.Location = New System.Drawing.Point(110, 209)
        Me.txtHojinNozeichiTel1.Name = "txtHojinNozeichiTel1"
        Me.txtHojinNozeichiTel1.Size = New System.Drawing.Size(153, 20)
        Me.txtHojinNozeichiTel1.TabIndex = 1
        Me.txtHojinNozeichiTel1.Tel = ""
        Me.txtHojinNozeichiTel1.Tel1 = ""
        Me.txtHojinNozeichiTel1.Tel2 = ""
        Me.txtHojinNozeichiTel1.Tel3 = ""
        Me.txtHojinNozeichiTel1.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiTel1.Value = ""
        '
        'txtHojinNozeichiAddress1
        '
        Me.txtHojinNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiAddress1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHojinNozeichiAddress1.HighlightText = True
        Me.txtHojinNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinNozeichiAddress1.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Phrase
        Me.txtHojinNozeichiAddress1.IsScaleChanging = False
        Me.txtHojinNozeichiAddress1.Location = New System.Drawing.Point(110, 115)
        Me.txtHojinNozeichiAddress1.MaxLength = 30
        Me.txtHojinNozeichiAddress1.MaxRow = 4
        Me.txtHojinNozeichiAddress1.Name = "txtHojinNozeichiAddress1"
        Me.txtHojinNozeichiAddress1.ReadOnly = True
        Me.txtHojinNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHojinNozeichiAddress1.Size = New System.Drawing.Size(247, 75)
        Me.txtHojinNozeichiAddress1.TabIndex = 0
        Me.txtHojinNozeichiAddress1.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'frmHtsShozichiHenko
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 281)
        Me.Controls.Add(Me.txtHojinNozeichiAddress1)
        Me.Controls.Add(Me.txtHojinNozeichiTel1)
        Me.Controls.Add(Me.lblHojinNozeichiTel1)
        Me.Controls.Add(Me.lblHojinNozeichiAddress1)
        Me.Controls.Add(Me.lblShozichiTeisei3)
        Me.Controls.Add(Me.lblShozichiTeisei2)
        Me.Controls.Add(Me.lblShozichiTeisei1)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsShozichiHenko"
        Me.Text = "所在地訂正"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnAffirmation As Framework.UI.JalnorexButton
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblShozichiTeisei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShozichiTeisei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShozichiTeisei3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinNozeichiAddress1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinNozeichiTel1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNozeichiTel1 As Framework.UI.JalnorexTelEditor
    Friend WithEvents txtHojinNozeichiAddress1 As Framework.UI.JalnorexResultMultiLineTextBox
End Class
