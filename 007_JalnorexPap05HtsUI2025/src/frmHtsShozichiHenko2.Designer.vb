Imports Jalnorex.Pap05.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsShozichiHenko2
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
        Dim lblShozichiTeisei1Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShozichiTeisei2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShozichiTeisei3Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHojinNozeichiAddress2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblHojinNozeichiTel2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShozichiTeisei4Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnAffirmation = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShozichiTeisei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShozichiTeisei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShozichiTeisei3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinNozeichiAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHojinNozeichiTel2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinNozeichiTel2 = New Jalnorex.Pap05.Framework.UI.JalnorexTelEditor()
        Me.lblShozichiTeisei4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinNozeichiAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultMultiLineTextBox()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(503, 210)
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
        lblShozichiTeisei1Appearance.TextVAlignAsString = "Middle"
        Me.lblShozichiTeisei1.Appearance = lblShozichiTeisei1Appearance
        Me.lblShozichiTeisei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozichiTeisei1.Location = New System.Drawing.Point(33, 43)
        Me.lblShozichiTeisei1.Name = "lblShozichiTeisei1"
        Me.lblShozichiTeisei1.Size = New System.Drawing.Size(528, 20)
        Me.lblShozichiTeisei1.TabIndex = 987
        Me.lblShozichiTeisei1.Text = "訂正する場合は、［Ｆ５］キー（上書切替）を押し、訂正してください。"
        '
        'lblShozichiTeisei2
        '
        lblShozichiTeisei2Appearance.TextVAlignAsString = "Middle"
        Me.lblShozichiTeisei2.Appearance = lblShozichiTeisei2Appearance
        Me.lblShozichiTeisei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozichiTeisei2.Location = New System.Drawing.Point(33, 61)
        Me.lblShozichiTeisei2.Name = "lblShozichiTeisei2"
        Me.lblShozichiTeisei2.Size = New System.Drawing.Size(528, 20)
        Me.lblShozichiTeisei2.TabIndex = 988
        Me.lblShozichiTeisei2.Text = "［確認］ボタンを押すと、入力画面に戻ります。"
        '
        'lblShozichiTeisei3
        '
        lblShozichiTeisei3Appearance.TextVAlignAsString = "Middle"
        Me.lblShozichiTeisei3.Appearance = lblShozichiTeisei3Appearance
        Me.lblShozichiTeisei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozichiTeisei3.Location = New System.Drawing.Point(33, 79)
        Me.lblShozichiTeisei3.Name = "lblShozichiTeisei3"
        Me.lblShozichiTeisei3.Size = New System.Drawing.Size(541, 20)
        Me.lblShozichiTeisei3.TabIndex = 989
        Me.lblShozichiTeisei3.Text = "すべての都道府県の第六号の三様式・第六号の三様式（その２）、すべての"
        '
        'lblHojinNozeichiAddress2
        '
        lblHojinNozeichiAddress2Appearance.TextVAlignAsString = "Middle"
        Me.lblHojinNozeichiAddress2.Appearance = lblHojinNozeichiAddress2Appearance
        Me.lblHojinNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNozeichiAddress2.Location = New System.Drawing.Point(33, 138)
        Me.lblHojinNozeichiAddress2.Name = "lblHojinNozeichiAddress2"
        Me.lblHojinNozeichiAddress2.Size = New System.Drawing.Size(71, 20)
        Me.lblHojinNozeichiAddress2.TabIndex = 990
        Me.lblHojinNozeichiAddress2.Text = "所在地"
        '
        'lblHojinNozeichiTel2
        '
        lblHojinNozeichiTel2Appearance.TextVAlignAsString = "Middle"
        Me.lblHojinNozeichiTel2.Appearance = lblHojinNozeichiTel2Appearance
        Me.lblHojinNozeichiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNozeichiTel2.Location = New System.Drawing.Point(33, 189)
        Me.lblHojinNozeichiTel2.Name = "lblHojinNozeichiTel2"
        Me.lblHojinNozeichiTel2.Size = New System.Drawing.Size(71, 20)
        Me.lblHojinNozeichiTel2.TabIndex = 992
        Me.lblHojinNozeichiTel2.Text = "電話番号"
        '
        'txtHojinNozeichiTel2
        '
        Me.txtHojinNozeichiTel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiTel2.IsOverWrite = False
        Me.txtHojinNozeichiTel2.Location = New System.Drawing.Point(110, 189)
        Me.txtHojinNozeichiTel2.Name = "txtHojinNozeichiTel2"
        Me.txtHojinNozeichiTel2.Size = New System.Drawing.Size(153, 20)
        Me.txtHojinNozeichiTel2.TabIndex = 1
        Me.txtHojinNozeichiTel2.Tel = ""
        Me.txtHojinNozeichiTel2.Tel1 = ""
        Me.txtHojinNozeichiTel2.Tel2 = ""
        Me.txtHojinNozeichiTel2.Tel3 = ""
        Me.txtHojinNozeichiTel2.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiTel2.Value = ""
        '
        'lblShozichiTeisei4
        '
        lblShozichiTeisei4Appearance.TextVAlignAsString = "Middle"
        Me.lblShozichiTeisei4.Appearance = lblShozichiTeisei4Appearance
        Me.lblShozichiTeisei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozichiTeisei4.Location = New System.Drawing.Point(33, 97)
        Me.lblShozichiTeisei4.Name = "lblShozichiTeisei4"
        Me.lblShozichiTeisei4.Size = New System.Drawing.Size(504, 20)
        Me.lblShozichiTeisei4.TabIndex = 994
        Me.lblShozichiTeisei4.Text = "市町村の第二十号様式・第二十号の三様式の所在地に適用されます。"
        '
        'txtHojinNozeichiAddress2
        '
        Me.txtHojinNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNozeichiAddress2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHojinNozeichiAddress2.HighlightText = True
        Me.txtHojinNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinNozeichiAddress2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtHojinNozeichiAddress2.IsScaleChanging = False
        Me.txtHojinNozeichiAddress2.Location = New System.Drawing.Point(110, 138)
        Me.txtHojinNozeichiAddress2.MaxLength = 40
        Me.txtHojinNozeichiAddress2.MaxRow = 2
        Me.txtHojinNozeichiAddress2.Name = "txtHojinNozeichiAddress2"
        Me.txtHojinNozeichiAddress2.ReadOnly = True
        Me.txtHojinNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtHojinNozeichiAddress2.Size = New System.Drawing.Size(325, 37)
        Me.txtHojinNozeichiAddress2.TabIndex = 0
        Me.txtHojinNozeichiAddress2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'frmHtsShozichiHenko2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 261)
        Me.Controls.Add(Me.txtHojinNozeichiAddress2)
        Me.Controls.Add(Me.lblShozichiTeisei4)
        Me.Controls.Add(Me.txtHojinNozeichiTel2)
        Me.Controls.Add(Me.lblHojinNozeichiTel2)
        Me.Controls.Add(Me.lblHojinNozeichiAddress2)
        Me.Controls.Add(Me.lblShozichiTeisei3)
        Me.Controls.Add(Me.lblShozichiTeisei2)
        Me.Controls.Add(Me.lblShozichiTeisei1)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHtsShozichiHenko2"
        Me.Text = "所在地訂正"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAffirmation As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShozichiTeisei1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShozichiTeisei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShozichiTeisei3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinNozeichiAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinNozeichiTel2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNozeichiTel2 As Jalnorex.Pap05.Framework.UI.JalnorexTelEditor
    Friend WithEvents lblShozichiTeisei4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNozeichiAddress2 As Jalnorex.Pap05.Framework.UI.JalnorexResultMultiLineTextBox
End Class
