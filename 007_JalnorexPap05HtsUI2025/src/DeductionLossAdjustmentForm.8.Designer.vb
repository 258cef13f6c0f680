Option Strict Off
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Partial Public Class frmHtsB07x03
    Inherits frmHtsTreePageBase

    '**********************************************************************
    '* 説　明　：フォームを初期化する
    '* 備　考　：このメソッドの内容はフォーム・デザイナーで変更し使用して下さい。
    '*          　そうしないとデザイン情報が失われます。
    '*          　テキストでコードを編集されると正常に動作しません。
    '*          　テキスト・エディタを使用してコードを再編集する場合、
    '*          　InitializeComponent()の部分を全て丸々残してください。
    '**********************************************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        '***** アプリケーションフレームワークで管理される *****
        '***** 項目の初期設定 *****
        Dim AppU01 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU02 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU03 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU04 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU05 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU06 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU07 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU08 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU09 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppU00 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance 'グループボックスのタイトル部分
        Me.JalnorexLine45.Location = New System.Drawing.Point(173, 88)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(624, 1)
        Me.JalnorexLine45.TabIndex = 1448
        Me.JalnorexLine45.TabStop = False
        AppU01.TextHAlignAsString = "Center"
        AppU01.TextVAlignAsString = "Middle"
        Me.lblSashihikiKojoMisaiKessonGaku2.Appearance = AppU01
        Me.lblSashihikiKojoMisaiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKojoMisaiKessonGaku2.Location = New System.Drawing.Point(592, 61)
        Me.lblSashihikiKojoMisaiKessonGaku2.Name = "lblSashihikiKojoMisaiKessonGaku2"
        Me.lblSashihikiKojoMisaiKessonGaku2.Size = New System.Drawing.Size(200, 21)
        Me.lblSashihikiKojoMisaiKessonGaku2.TabIndex = 1446
        Me.lblSashihikiKojoMisaiKessonGaku2.Text = "(25)-(26)"
        AppU02.TextVAlignAsString = "Middle"
        Me.lblSashihikiKojoMisaiKessonGaku1.Appearance = AppU02
        Me.lblSashihikiKojoMisaiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKojoMisaiKessonGaku1.JustifyFull = True
        Me.lblSashihikiKojoMisaiKessonGaku1.Location = New System.Drawing.Point(593, 34)
        Me.lblSashihikiKojoMisaiKessonGaku1.Name = "lblSashihikiKojoMisaiKessonGaku1"
        Me.lblSashihikiKojoMisaiKessonGaku1.Size = New System.Drawing.Size(200, 21)
        Me.lblSashihikiKojoMisaiKessonGaku1.TabIndex = 1445
        Me.lblSashihikiKojoMisaiKessonGaku1.Text = "差引控除未済欠損金額"
        AppU03.TextHAlignAsString = "Left"
        AppU03.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku5.Appearance = AppU03
        Me.lblKessonJogaiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku5.Location = New System.Drawing.Point(392, 76)
        Me.lblKessonJogaiGaku5.Name = "lblKessonJogaiGaku5"
        Me.lblKessonJogaiGaku5.Size = New System.Drawing.Size(184, 12)
        Me.lblKessonJogaiGaku5.TabIndex = 1444
        Me.lblKessonJogaiGaku5.Text = "の合計額)のうち少ない金額"
        AppU04.TextHAlignAsString = "Center"
        AppU04.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku4.Appearance = AppU04
        Me.lblKessonJogaiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku4.JustifyFull = True
        Me.lblKessonJogaiGaku4.Location = New System.Drawing.Point(392, 64)
        Me.lblKessonJogaiGaku4.Name = "lblKessonJogaiGaku4"
        Me.lblKessonJogaiGaku4.Size = New System.Drawing.Size(184, 12)
        Me.lblKessonJogaiGaku4.TabIndex = 1443
        Me.lblKessonJogaiGaku4.Text = "は(24))-当該発生事業年度前の(26)"
        AppU05.TextHAlignAsString = "Center"
        AppU05.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku3.Appearance = AppU05
        Me.lblKessonJogaiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku3.JustifyFull = True
        Me.lblKessonJogaiGaku3.Location = New System.Drawing.Point(392, 52)
        Me.lblKessonJogaiGaku3.Name = "lblKessonJogaiGaku3"
        Me.lblKessonJogaiGaku3.Size = New System.Drawing.Size(184, 12)
        Me.lblKessonJogaiGaku3.TabIndex = 1442
        Me.lblKessonJogaiGaku3.Text = "当該発生事業年度の(25)と(((12)又"
        AppU06.TextHAlignAsString = "Center"
        AppU06.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku6.Appearance = AppU06
        Me.lblKessonJogaiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku6.Location = New System.Drawing.Point(578, 60)
        Me.lblKessonJogaiGaku6.Name = "lblKessonJogaiGaku6"
        Me.lblKessonJogaiGaku6.Size = New System.Drawing.Size(8, 24)
        Me.lblKessonJogaiGaku6.TabIndex = 1441
        Me.lblKessonJogaiGaku6.Text = ")"
        AppU07.TextVAlignAsString = "Middle"
        Me.lblKessonJogaiGaku1.Appearance = AppU07
        Me.lblKessonJogaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJogaiGaku1.JustifyFull = True
        Me.lblKessonJogaiGaku1.Location = New System.Drawing.Point(384, 34)
        Me.lblKessonJogaiGaku1.Name = "lblKessonJogaiGaku1"
        Me.lblKessonJogaiGaku1.Size = New System.Drawing.Size(200, 21)
        Me.lblKessonJogaiGaku1.TabIndex = 1439
        Me.lblKessonJogaiGaku1.Text = "欠損金額からないものとする金額"
        AppU08.TextVAlignAsString = "Middle"
        Me.lblChoseimaeKojoMisaiKessonGaku.Appearance = AppU08
        Me.lblChoseimaeKojoMisaiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseimaeKojoMisaiKessonGaku.JustifyFull = True
        Me.lblChoseimaeKojoMisaiKessonGaku.Location = New System.Drawing.Point(179, 50)
        Me.lblChoseimaeKojoMisaiKessonGaku.Name = "lblChoseimaeKojoMisaiKessonGaku"
        Me.lblChoseimaeKojoMisaiKessonGaku.Size = New System.Drawing.Size(200, 21)
        Me.lblChoseimaeKojoMisaiKessonGaku.TabIndex = 1437
        Me.lblChoseimaeKojoMisaiKessonGaku.Text = "調整前の控除未済欠損金額"
        AppU09.TextVAlignAsString = "Middle"
        Me.lblKojoMisaiKessonChosei.Appearance = AppU09
        Me.lblKojoMisaiKessonChosei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMisaiKessonChosei.JustifyFull = True
        Me.lblKojoMisaiKessonChosei.Location = New System.Drawing.Point(151, 9)
        Me.lblKojoMisaiKessonChosei.Name = "lblKojoMisaiKessonChosei"
        Me.lblKojoMisaiKessonChosei.Size = New System.Drawing.Size(496, 16)
        Me.lblKojoMisaiKessonChosei.TabIndex = 1405
        Me.lblKojoMisaiKessonChosei.Text = "控除未済欠損金額の調整"
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        AppU00.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = AppU00
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 2
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'DeductionLossAdjustmentForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHtsHojinDozokuRyuho)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB07x03"
        Me.ReportClassName = New String() {"HtsB07x03Edit"}
        Me.Size = New System.Drawing.Size(848, 595)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsHojinDozokuRyuho, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.pnlHtsHojinDozokuRyuho.ResumeLayout(False)
        Me.pnl2Minjisaisei.ResumeLayout(False)
        CType(Me.txtSaiseiTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiShotokuSashihikiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiKessonJogaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiRiekiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiKurikoshiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiShisanHyokaSonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiShisanHyokaEkiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiShizaiTeikyoOtherGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiSashihikiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiShizaiTeikyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaiseiSaimuMenjoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl1Koseisonkin.ResumeLayout(False)
        CType(Me.txtKoseiKessonJogaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiJunHyokaEkiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiRiekiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiKurikoshiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiShisanHyokaSonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiShisanHyokaEkiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiShizaiTeikyoOtherGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiSashihikiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiTokiKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiShizaiTeikyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKoseiSaimuMenjoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKojoMisaiKessonChosei.ResumeLayout(False)
        CType(Me.txtSashihikiKojoMisaiKessonGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJogaiGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseimaeKojoMisaiKessonGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKojoMisaiKessonChosei.ResumeLayout(False)
        CType(Me.shtKojoMisaiKessonChosei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
