Imports Jalnorex.Pap05.Framework.UI
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Jalnorex.Pap05.Framework.UI.Util
Imports GrapeCity.Win.Input
Imports Jalnorex.Pap05.Framework.Types

Partial Public Class frmHtsC06_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance401 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance414 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance415 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance416 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance417 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance418 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance420 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance421 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance422 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance423 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance424 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance425 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance427 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblShunyuwariNo
        '
        Me.lblShunyuwariNo.Location = New System.Drawing.Point(160, 1143)
        Me.lblShunyuwariNo.Name = "lblShunyuwariNo"
        Me.lblShunyuwariNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShunyuwariNo.TabIndex = 2426
        Me.lblShunyuwariNo.TabStop = False
        Me.lblShunyuwariNo.Text = "54"
        Me.lblShunyuwariNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShotokuwariNo
        '
        Me.lblShotokuwariNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuwariNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuwariNo.IsEllipse = True
        Me.lblShotokuwariNo.Location = New System.Drawing.Point(160, 1113)
        Me.lblShotokuwariNo.Name = "lblShotokuwariNo"
        Me.lblShotokuwariNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShotokuwariNo.TabIndex = 2424
        Me.lblShotokuwariNo.TabStop = False
        Me.lblShotokuwariNo.Text = "53"
        Me.lblShotokuwariNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShunyuwariChihoSpecialZei
        '
        Appearance401.TextVAlignAsString = "Middle"
        Me.lblShunyuwariChihoSpecialZei.Appearance = Appearance401
        Me.lblShunyuwariChihoSpecialZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuwariChihoSpecialZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuwariChihoSpecialZei.JustifyFull = True
        Me.lblShunyuwariChihoSpecialZei.Location = New System.Drawing.Point(3, 1139)
        Me.lblShunyuwariChihoSpecialZei.Name = "lblShunyuwariChihoSpecialZei"
        Me.lblShunyuwariChihoSpecialZei.Size = New System.Drawing.Size(151, 17)
        Me.lblShunyuwariChihoSpecialZei.TabIndex = 2422
        Me.lblShunyuwariChihoSpecialZei.Text = "収入割に係る"
        '
        'lblShotokuwari
        '
        Appearance414.TextVAlignAsString = "Middle"
        Me.lblShotokuwari.Appearance = Appearance414
        Me.lblShotokuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuwari.JustifyFull = True
        Me.lblShotokuwari.Location = New System.Drawing.Point(3, 1107)
        Me.lblShotokuwari.Name = "lblShotokuwari"
        Me.lblShotokuwari.Size = New System.Drawing.Size(151, 17)
        Me.lblShotokuwari.TabIndex = 2421
        Me.lblShotokuwari.Text = "所得割に係る"
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.新様式ボタン下ライン
        Me.JalnorexLine136.LineWidth = 2
        Me.JalnorexLine136.Location = New System.Drawing.Point(0, 1664)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine136.TabIndex = 2013
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.下_青線
        Me.JalnorexLine129.Location = New System.Drawing.Point(1, 1577)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(504, 3)
        Me.JalnorexLine129.TabIndex = 2013
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.下_青線
        Me.JalnorexLine125.Location = New System.Drawing.Point(1, 1547)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(504, 3)
        Me.JalnorexLine125.TabIndex = 1991
        Me.JalnorexLine125.TabStop = False
        '
        'lblTotalChihohoujinCalc1
        '
        Appearance415.TextHAlignAsString = "Center"
        Appearance415.TextVAlignAsString = "Middle"
        Me.lblTotalChihohoujinCalc1.Appearance = Appearance415
        Me.lblTotalChihohoujinCalc1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohoujinCalc1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohoujinCalc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohoujinCalc1.Location = New System.Drawing.Point(166, 1177)
        Me.lblTotalChihohoujinCalc1.Name = "lblTotalChihohoujinCalc1"
        Me.lblTotalChihohoujinCalc1.Size = New System.Drawing.Size(12, 18)
        Me.lblTotalChihohoujinCalc1.TabIndex = 2413
        Me.lblTotalChihohoujinCalc1.Text = "＋"
        '
        'lblKingaku58Calc57
        '
        Me.lblKingaku58Calc57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku58Calc57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku58Calc57.IsEllipse = True
        Me.lblKingaku58Calc57.Location = New System.Drawing.Point(180, 1176)
        Me.lblKingaku58Calc57.Name = "lblKingaku58Calc57"
        Me.lblKingaku58Calc57.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku58Calc57.TabIndex = 2412
        Me.lblKingaku58Calc57.TabStop = False
        Me.lblKingaku58Calc57.Text = "54"
        Me.lblKingaku58Calc57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku58Calc56
        '
        Me.lblKingaku58Calc56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku58Calc56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku58Calc56.IsEllipse = True
        Me.lblKingaku58Calc56.Location = New System.Drawing.Point(144, 1176)
        Me.lblKingaku58Calc56.Name = "lblKingaku58Calc56"
        Me.lblKingaku58Calc56.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku58Calc56.TabIndex = 2411
        Me.lblKingaku58Calc56.TabStop = False
        Me.lblKingaku58Calc56.Text = "53"
        Me.lblKingaku58Calc56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihohoujin
        '
        Appearance416.TextVAlignAsString = "Middle"
        Me.lblTotalChihohoujin.Appearance = Appearance416
        Me.lblTotalChihohoujin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohoujin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohoujin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohoujin.Location = New System.Drawing.Point(4, 1173)
        Me.lblTotalChihohoujin.Name = "lblTotalChihohoujin"
        Me.lblTotalChihohoujin.Size = New System.Drawing.Size(352, 26)
        Me.lblTotalChihohoujin.TabIndex = 2410
        Me.lblTotalChihohoujin.Text = "合計特別法人事業税額（　　　　　）"
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine72.Location = New System.Drawing.Point(156, 1105)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(1, 65)
        Me.JalnorexLine72.TabIndex = 2409
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine71.Location = New System.Drawing.Point(251, 817)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 257)
        Me.JalnorexLine71.TabIndex = 2408
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine70.Location = New System.Drawing.Point(136, 817)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 257)
        Me.JalnorexLine70.TabIndex = 2407
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine69.Location = New System.Drawing.Point(108, 945)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 129)
        Me.JalnorexLine69.TabIndex = 2406
        Me.JalnorexLine69.TabStop = False
        '
        'txtShotokuwariZeiritsu
        '
        Me.txtShotokuwariZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShotokuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShotokuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "", "", "", "")
        Me.txtShotokuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "", "", "", "")
        Me.txtShotokuwariZeiritsu.Location = New System.Drawing.Point(322, 1111)
        Me.txtShotokuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtShotokuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeiritsu.Name = "txtShotokuwariZeiritsu"
        Me.txtShotokuwariZeiritsu.ReadOnly = True
        Me.txtShotokuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtShotokuwariZeiritsu.Size = New System.Drawing.Size(43, 20)
        Me.txtShotokuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Visibility.NotShown, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeiritsu.TabIndex = 58
        Me.txtShotokuwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotokuwariZeiritsu.Value = Nothing
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine68.Location = New System.Drawing.Point(300, 1073)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 97)
        Me.JalnorexLine68.TabIndex = 2404
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine67.Location = New System.Drawing.Point(184, 1073)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 97)
        Me.JalnorexLine67.TabIndex = 2403
        Me.JalnorexLine67.TabStop = False
        '
        'lblZeigaku2
        '
        Appearance417.TextHAlignAsString = "Center"
        Appearance417.TextVAlignAsString = "Middle"
        Me.lblZeigaku2.Appearance = Appearance417
        Me.lblZeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku2.JustifyFull = True
        Me.lblZeigaku2.Location = New System.Drawing.Point(389, 1084)
        Me.lblZeigaku2.Name = "lblZeigaku2"
        Me.lblZeigaku2.Size = New System.Drawing.Size(113, 14)
        Me.lblZeigaku2.TabIndex = 2402
        Me.lblZeigaku2.Text = "　税額　"
        '
        'lblZeiritsu2
        '
        Appearance418.TextHAlignAsString = "Center"
        Appearance418.TextVAlignAsString = "Middle"
        Me.lblZeiritsu2.Appearance = Appearance418
        Me.lblZeiritsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu2.Location = New System.Drawing.Point(304, 1084)
        Me.lblZeiritsu2.Name = "lblZeiritsu2"
        Me.lblZeiritsu2.Size = New System.Drawing.Size(82, 14)
        Me.lblZeiritsu2.TabIndex = 2401
        Me.lblZeiritsu2.Text = "税率( /100)"
        '
        'lblKazeiHyojun2
        '
        Appearance420.TextHAlignAsString = "Center"
        Appearance420.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun2.Appearance = Appearance420
        Me.lblKazeiHyojun2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHyojun2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun2.JustifyFull = True
        Me.lblKazeiHyojun2.Location = New System.Drawing.Point(184, 1084)
        Me.lblKazeiHyojun2.Name = "lblKazeiHyojun2"
        Me.lblKazeiHyojun2.Size = New System.Drawing.Size(116, 14)
        Me.lblKazeiHyojun2.TabIndex = 2400
        Me.lblKazeiHyojun2.Text = "　課税標準　"
        '
        'lblTekiyo2
        '
        Appearance421.TextHAlignAsString = "Center"
        Appearance421.TextVAlignAsString = "Middle"
        Me.lblTekiyo2.Appearance = Appearance421
        Me.lblTekiyo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo2.JustifyFull = True
        Me.lblTekiyo2.Location = New System.Drawing.Point(4, 1084)
        Me.lblTekiyo2.Name = "lblTekiyo2"
        Me.lblTekiyo2.Size = New System.Drawing.Size(176, 14)
        Me.lblTekiyo2.TabIndex = 2399
        Me.lblTekiyo2.Text = "　　摘要　　"
        '
        'txtKakuteiDate
        '
        Me.txtKakuteiDate.ButtonWidth = 10
        Me.txtKakuteiDate.Day = 0
        Me.txtKakuteiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtKakuteiDate.Era = "令和"
        Me.txtKakuteiDate.EraNumber = 5
        Me.txtKakuteiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtKakuteiDate.EraSetting = True
        Me.txtKakuteiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiDate.Location = New System.Drawing.Point(712, 1343)
        Me.txtKakuteiDate.Month = 0
        Me.txtKakuteiDate.Name = "txtKakuteiDate"
        Me.txtKakuteiDate.Size = New System.Drawing.Size(108, 21)
        Me.txtKakuteiDate.TabIndex = 66
        Me.txtKakuteiDate.Value = New Date(CType(0, Long))
        Me.txtKakuteiDate.Year = 0
        '
        'txtHeadZeiJimusho
        '
        Me.txtHeadZeiJimusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZeiJimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZeiJimusho.HighlightText = True
        Me.txtHeadZeiJimusho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadZeiJimusho.Location = New System.Drawing.Point(8, 78)
        Me.txtHeadZeiJimusho.MaxLength = 30
        Me.txtHeadZeiJimusho.Name = "txtHeadZeiJimusho"
        Me.txtHeadZeiJimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtHeadZeiJimusho.Size = New System.Drawing.Size(200, 20)
        Me.txtHeadZeiJimusho.TabIndex = 3
        Me.txtHeadZeiJimusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'pnlKoban42New
        '
        Me.pnlKoban42New.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKoban42New.Controls.Add(Me.lblKingaku42New)
        Me.pnlKoban42New.Location = New System.Drawing.Point(24, 693)
        Me.pnlKoban42New.Name = "pnlKoban42New"
        Me.pnlKoban42New.Size = New System.Drawing.Size(128, 26)
        Me.pnlKoban42New.TabIndex = 5
        '
        'lblKingaku42New
        '
        Appearance422.TextVAlignAsString = "Middle"
        Me.lblKingaku42New.Appearance = Appearance422
        Me.lblKingaku42New.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku42New.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku42New.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku42New.JustifyFull = True
        Me.lblKingaku42New.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku42New.Name = "lblKingaku42New"
        Me.lblKingaku42New.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku42New.TabIndex = 1758
        Me.lblKingaku42New.Text = "資本金等の額"
        '
        'pnlKoban41New
        '
        Me.pnlKoban41New.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKoban41New.Controls.Add(Me.lblKingaku41New)
        Me.pnlKoban41New.Location = New System.Drawing.Point(24, 661)
        Me.pnlKoban41New.Name = "pnlKoban41New"
        Me.pnlKoban41New.Size = New System.Drawing.Size(128, 26)
        Me.pnlKoban41New.TabIndex = 5
        '
        'lblKingaku41New
        '
        Appearance423.TextVAlignAsString = "Middle"
        Me.lblKingaku41New.Appearance = Appearance423
        Me.lblKingaku41New.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku41New.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku41New.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku41New.JustifyFull = True
        Me.lblKingaku41New.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku41New.Name = "lblKingaku41New"
        Me.lblKingaku41New.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku41New.TabIndex = 1757
        Me.lblKingaku41New.Text = "資本金等の額総額"
        '
        'pnlKoban2New
        '
        Me.pnlKoban2New.Controls.Add(Me.lblKingaku02New)
        Me.pnlKoban2New.Location = New System.Drawing.Point(512, 435)
        Me.pnlKoban2New.Name = "pnlKoban2New"
        Me.pnlKoban2New.Size = New System.Drawing.Size(164, 30)
        Me.pnlKoban2New.TabIndex = 1798
        '
        'lblKingaku02New
        '
        Appearance424.TextVAlignAsString = "Middle"
        Me.lblKingaku02New.Appearance = Appearance424
        Me.lblKingaku02New.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku02New.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku02New.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku02New.Location = New System.Drawing.Point(0, 0)
        Me.lblKingaku02New.Name = "lblKingaku02New"
        Me.lblKingaku02New.Size = New System.Drawing.Size(164, 30)
        Me.lblKingaku02New.TabIndex = 1797
        Me.lblKingaku02New.Text = "試験研究費の額等に係る法人税額の特別控除額"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine8.Location = New System.Drawing.Point(535, 94)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine8.TabIndex = 2388
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine24.Location = New System.Drawing.Point(500, 94)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine24.TabIndex = 1656
        Me.JalnorexLine24.TabStop = False
        '
        'txtHeadHojinNumber
        '
        Me.txtHeadHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadHojinNumber.Format = "H"
        Me.txtHeadHojinNumber.HighlightText = True
        Me.txtHeadHojinNumber.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadHojinNumber.Location = New System.Drawing.Point(682, 50)
        Me.txtHeadHojinNumber.MaxLength = 11
        Me.txtHeadHojinNumber.Name = "txtHeadHojinNumber"
        Me.txtHeadHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtHeadHojinNumber.Size = New System.Drawing.Size(76, 20)
        Me.txtHeadHojinNumber.TabIndex = 7
        Me.txtHeadHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblHeadHojinNumber
        '
        Appearance425.TextHAlignAsString = "Center"
        Appearance425.TextVAlignAsString = "Middle"
        Me.lblHeadHojinNumber.Appearance = Appearance425
        Me.lblHeadHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHojinNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHojinNumber.Location = New System.Drawing.Point(684, 32)
        Me.lblHeadHojinNumber.Name = "lblHeadHojinNumber"
        Me.lblHeadHojinNumber.Size = New System.Drawing.Size(72, 12)
        Me.lblHeadHojinNumber.TabIndex = 1628
        Me.lblHeadHojinNumber.Text = "管理番号"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine9.Location = New System.Drawing.Point(648, 28)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 46)
        Me.JalnorexLine9.TabIndex = 1634
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine173
        '
        Me.JalnorexLine173.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.右下寄り
        Me.JalnorexLine173.Location = New System.Drawing.Point(648, 46)
        Me.JalnorexLine173.Name = "JalnorexLine173"
        Me.JalnorexLine173.Size = New System.Drawing.Size(32, 28)
        Me.JalnorexLine173.TabIndex = 2137
        Me.JalnorexLine173.TabStop = False
        '
        'lblNo01
        '
        Me.lblNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo01.IsEllipse = True
        Me.lblNo01.Location = New System.Drawing.Point(684, 393)
        Me.lblNo01.Name = "lblNo01"
        Me.lblNo01.Size = New System.Drawing.Size(20, 20)
        Me.lblNo01.TabIndex = 1754
        Me.lblNo01.TabStop = False
        Me.lblNo01.Text = "1"
        Me.lblNo01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKampuKinyuShitenName
        '
        Me.txtKampuKinyuShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!)
        Me.txtKampuKinyuShitenName.HighlightText = True
        Me.txtKampuKinyuShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuShitenName.Location = New System.Drawing.Point(642, 1629)
        Me.txtKampuKinyuShitenName.MaxLength = 20
        Me.txtKampuKinyuShitenName.Name = "txtKampuKinyuShitenName"
        Me.txtKampuKinyuShitenName.ReadOnly = True
        Me.txtKampuKinyuShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtKampuKinyuShitenName.Size = New System.Drawing.Size(153, 16)
        Me.txtKampuKinyuShitenName.TabIndex = 69
        Me.txtKampuKinyuShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtKampuKinyuBankName
        '
        Me.txtKampuKinyuBankName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!)
        Me.txtKampuKinyuBankName.HighlightText = True
        Me.txtKampuKinyuBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuBankName.Location = New System.Drawing.Point(642, 1611)
        Me.txtKampuKinyuBankName.MaxLength = 20
        Me.txtKampuKinyuBankName.Name = "txtKampuKinyuBankName"
        Me.txtKampuKinyuBankName.ReadOnly = True
        Me.txtKampuKinyuBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtKampuKinyuBankName.Size = New System.Drawing.Size(153, 16)
        Me.txtKampuKinyuBankName.TabIndex = 68
        Me.txtKampuKinyuBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblKingaku37Calc36
        '
        Me.lblKingaku37Calc36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku37Calc36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku37Calc36.IsEllipse = True
        Me.lblKingaku37Calc36.Location = New System.Drawing.Point(114, 535)
        Me.lblKingaku37Calc36.Name = "lblKingaku37Calc36"
        Me.lblKingaku37Calc36.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku37Calc36.TabIndex = 2387
        Me.lblKingaku37Calc36.TabStop = False
        Me.lblKingaku37Calc36.Text = "31"
        Me.lblKingaku37Calc36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku37Calc35
        '
        Me.lblKingaku37Calc35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku37Calc35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku37Calc35.IsEllipse = True
        Me.lblKingaku37Calc35.Location = New System.Drawing.Point(78, 535)
        Me.lblKingaku37Calc35.Name = "lblKingaku37Calc35"
        Me.lblKingaku37Calc35.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku37Calc35.TabIndex = 2386
        Me.lblKingaku37Calc35.TabStop = False
        Me.lblKingaku37Calc35.Text = "30"
        Me.lblKingaku37Calc35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku37Calc34
        '
        Me.lblKingaku37Calc34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku37Calc34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku37Calc34.IsEllipse = True
        Me.lblKingaku37Calc34.Location = New System.Drawing.Point(42, 535)
        Me.lblKingaku37Calc34.Name = "lblKingaku37Calc34"
        Me.lblKingaku37Calc34.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku37Calc34.TabIndex = 2385
        Me.lblKingaku37Calc34.TabStop = False
        Me.lblKingaku37Calc34.Text = "29"
        Me.lblKingaku37Calc34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKingaku18a
        '
        Me.txtKingaku18a.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKingaku18a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku18a.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKingaku18a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku18a.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku18a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku18a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku18a.Location = New System.Drawing.Point(712, 949)
        Me.txtKingaku18a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku18a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku18a.Name = "txtKingaku18a"
        Me.txtKingaku18a.ReadOnly = True
        Me.txtKingaku18a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtKingaku18a.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku18a.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.Visibility.NotShown, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku18a.TabIndex = 30
        Me.txtKingaku18a.Value = Nothing
        '
        'lblZeirishiTel
        '
        Appearance427.TextVAlignAsString = "Middle"
        Me.lblZeirishiTel.Appearance = Appearance427
        Me.lblZeirishiTel.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeirishiTel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiTel.Location = New System.Drawing.Point(618, 1725)
        Me.lblZeirishiTel.Name = "lblZeirishiTel"
        Me.lblZeirishiTel.Size = New System.Drawing.Size(205, 16)
        Me.lblZeirishiTel.TabIndex = 2382
        Me.lblZeirishiTel.Text = "(電話　　　　　　　       　   )"
        '
        'JalnorexLine186
        '
        Me.JalnorexLine186.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.立て_黒点線
        Me.JalnorexLine186.Location = New System.Drawing.Point(496, 1672)
        Me.JalnorexLine186.Name = "JalnorexLine186"
        Me.JalnorexLine186.Size = New System.Drawing.Size(1, 77)
        Me.JalnorexLine186.TabIndex = 2381
        Me.JalnorexLine186.TabStop = False
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.HighlightText = True
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(504, 1698)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtZeirishiName.Size = New System.Drawing.Size(316, 20)
        Me.txtZeirishiName.TabIndex = 81
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
    End Sub

End Class
