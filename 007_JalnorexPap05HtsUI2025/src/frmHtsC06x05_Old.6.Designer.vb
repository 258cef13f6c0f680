Partial Public Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblNogyoKeieiJumbiKinSonkinsannyuNo
        '
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.IsEllipse = True
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.Location = New System.Drawing.Point(245, 1098)
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.Name = "lblNogyoKeieiJumbiKinSonkinsannyuNo"
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.Size = New System.Drawing.Size(14, 14)
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.TabIndex = 2045
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.TabStop = False
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.Text = "28"
        Me.lblNogyoKeieiJumbiKinSonkinsannyuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShinKoshoTankoSpecialKojoNo
        '
        Me.lblShinKoshoTankoSpecialKojoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinKoshoTankoSpecialKojoNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShinKoshoTankoSpecialKojoNo.IsEllipse = True
        Me.lblShinKoshoTankoSpecialKojoNo.Location = New System.Drawing.Point(245, 1060)
        Me.lblShinKoshoTankoSpecialKojoNo.Name = "lblShinKoshoTankoSpecialKojoNo"
        Me.lblShinKoshoTankoSpecialKojoNo.Size = New System.Drawing.Size(14, 14)
        Me.lblShinKoshoTankoSpecialKojoNo.TabIndex = 2044
        Me.lblShinKoshoTankoSpecialKojoNo.TabStop = False
        Me.lblShinKoshoTankoSpecialKojoNo.Text = "27"
        Me.lblShinKoshoTankoSpecialKojoNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo27
        '
        Me.lblNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo27.IsEllipse = True
        Me.lblNo27.Location = New System.Drawing.Point(245, 1022)
        Me.lblNo27.Name = "lblNo27"
        Me.lblNo27.Size = New System.Drawing.Size(14, 14)
        Me.lblNo27.TabIndex = 2043
        Me.lblNo27.TabStop = False
        Me.lblNo27.Text = "26"
        Me.lblNo27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo26
        '
        Me.lblNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo26.IsEllipse = True
        Me.lblNo26.Location = New System.Drawing.Point(245, 984)
        Me.lblNo26.Name = "lblNo26"
        Me.lblNo26.Size = New System.Drawing.Size(14, 14)
        Me.lblNo26.TabIndex = 2042
        Me.lblNo26.TabStop = False
        Me.lblNo26.Text = "25"
        Me.lblNo26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27ShotokuKingakuSashihikiKei2
        '
        Me.lbl27ShotokuKingakuSashihikiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27ShotokuKingakuSashihikiKei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl27ShotokuKingakuSashihikiKei2.IsEllipse = True
        Me.lbl27ShotokuKingakuSashihikiKei2.Location = New System.Drawing.Point(161, 1022)
        Me.lbl27ShotokuKingakuSashihikiKei2.Name = "lbl27ShotokuKingakuSashihikiKei2"
        Me.lbl27ShotokuKingakuSashihikiKei2.Size = New System.Drawing.Size(14, 14)
        Me.lbl27ShotokuKingakuSashihikiKei2.TabIndex = 2040
        Me.lbl27ShotokuKingakuSashihikiKei2.TabStop = False
        Me.lbl27ShotokuKingakuSashihikiKei2.Text = "23"
        Me.lbl27ShotokuKingakuSashihikiKei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27ShotokuKingakuSashihikiKei3
        '
        Me.lbl27ShotokuKingakuSashihikiKei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27ShotokuKingakuSashihikiKei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl27ShotokuKingakuSashihikiKei3.IsEllipse = True
        Me.lbl27ShotokuKingakuSashihikiKei3.Location = New System.Drawing.Point(195, 1022)
        Me.lbl27ShotokuKingakuSashihikiKei3.Name = "lbl27ShotokuKingakuSashihikiKei3"
        Me.lbl27ShotokuKingakuSashihikiKei3.Size = New System.Drawing.Size(14, 14)
        Me.lbl27ShotokuKingakuSashihikiKei3.TabIndex = 2039
        Me.lbl27ShotokuKingakuSashihikiKei3.TabStop = False
        Me.lbl27ShotokuKingakuSashihikiKei3.Text = "24"
        Me.lbl27ShotokuKingakuSashihikiKei3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27ShotokuKingakuSashihikiKei4
        '
        Me.lbl27ShotokuKingakuSashihikiKei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27ShotokuKingakuSashihikiKei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl27ShotokuKingakuSashihikiKei4.IsEllipse = True
        Me.lbl27ShotokuKingakuSashihikiKei4.Location = New System.Drawing.Point(226, 1022)
        Me.lbl27ShotokuKingakuSashihikiKei4.Name = "lbl27ShotokuKingakuSashihikiKei4"
        Me.lbl27ShotokuKingakuSashihikiKei4.Size = New System.Drawing.Size(14, 14)
        Me.lbl27ShotokuKingakuSashihikiKei4.TabIndex = 2038
        Me.lbl27ShotokuKingakuSashihikiKei4.TabStop = False
        Me.lbl27ShotokuKingakuSashihikiKei4.Text = "25"
        Me.lbl27ShotokuKingakuSashihikiKei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl23ShotokukingakuSashihikiKei
        '
        Me.lbl23ShotokukingakuSashihikiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23ShotokukingakuSashihikiKei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl23ShotokukingakuSashihikiKei.IsEllipse = True
        Me.lbl23ShotokukingakuSashihikiKei.Location = New System.Drawing.Point(223, 907)
        Me.lbl23ShotokukingakuSashihikiKei.Name = "lbl23ShotokukingakuSashihikiKei"
        Me.lbl23ShotokukingakuSashihikiKei.Size = New System.Drawing.Size(14, 14)
        Me.lbl23ShotokukingakuSashihikiKei.TabIndex = 2037
        Me.lbl23ShotokukingakuSashihikiKei.TabStop = False
        Me.lbl23ShotokukingakuSashihikiKei.Text = "22"
        Me.lbl23ShotokukingakuSashihikiKei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl27ShotokuKingakuSashihikiKei1
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lbl27ShotokuKingakuSashihikiKei1.Appearance = Appearance37
        Me.lbl27ShotokuKingakuSashihikiKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl27ShotokuKingakuSashihikiKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl27ShotokuKingakuSashihikiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27ShotokuKingakuSashihikiKei1.Location = New System.Drawing.Point(4, 1012)
        Me.lbl27ShotokuKingakuSashihikiKei1.Name = "lbl27ShotokuKingakuSashihikiKei1"
        Me.lbl27ShotokuKingakuSashihikiKei1.Size = New System.Drawing.Size(148, 36)
        Me.lbl27ShotokuKingakuSashihikiKei1.TabIndex = 2036
        Me.lbl27ShotokuKingakuSashihikiKei1.Text = "　　所得金額再差引計"
        '
        'lbl26SaimuMenjoKessonTokiKojo2
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lbl26SaimuMenjoKessonTokiKojo2.Appearance = Appearance38
        Me.lbl26SaimuMenjoKessonTokiKojo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl26SaimuMenjoKessonTokiKojo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl26SaimuMenjoKessonTokiKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26SaimuMenjoKessonTokiKojo2.Location = New System.Drawing.Point(4, 990)
        Me.lbl26SaimuMenjoKessonTokiKojo2.Name = "lbl26SaimuMenjoKessonTokiKojo2"
        Me.lbl26SaimuMenjoKessonTokiKojo2.Size = New System.Drawing.Size(240, 20)
        Me.lbl26SaimuMenjoKessonTokiKojo2.TabIndex = 2035
        Me.lbl26SaimuMenjoKessonTokiKojo2.Text = "　　等の当期控除額"
        '
        'lbl26SaimuMenjoKessonTokiKojo1
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lbl26SaimuMenjoKessonTokiKojo1.Appearance = Appearance39
        Me.lbl26SaimuMenjoKessonTokiKojo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl26SaimuMenjoKessonTokiKojo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl26SaimuMenjoKessonTokiKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26SaimuMenjoKessonTokiKojo1.Location = New System.Drawing.Point(4, 974)
        Me.lbl26SaimuMenjoKessonTokiKojo1.Name = "lbl26SaimuMenjoKessonTokiKojo1"
        Me.lbl26SaimuMenjoKessonTokiKojo1.Size = New System.Drawing.Size(240, 16)
        Me.lbl26SaimuMenjoKessonTokiKojo1.TabIndex = 2034
        Me.lbl26SaimuMenjoKessonTokiKojo1.Text = "　　債務免除等があった場合の欠損金額"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 1010)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine35.TabIndex = 2033
        Me.JalnorexLine35.TabStop = False
        '
        'lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.Appearance = Appearance40
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.Location = New System.Drawing.Point(4, 952)
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.Name = "lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2"
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.Size = New System.Drawing.Size(240, 20)
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.TabIndex = 2032
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo2.Text = "　　額の当期控除額"
        '
        'lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.Appearance = Appearance41
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.Location = New System.Drawing.Point(4, 934)
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.Name = "lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1"
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.Size = New System.Drawing.Size(240, 16)
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.TabIndex = 2031
        Me.lbl25KurikoshiSonkinSaigaiSonkinTokiKojo1.Text = "　　繰越欠損金額等又は災害損失欠損金"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 972)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine34.TabIndex = 2030
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 932)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine32.TabIndex = 2028
        Me.JalnorexLine32.TabStop = False
        '
        'lbl24ShotokuKingakuSashihikiKei1
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lbl24ShotokuKingakuSashihikiKei1.Appearance = Appearance42
        Me.lbl24ShotokuKingakuSashihikiKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl24ShotokuKingakuSashihikiKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl24ShotokuKingakuSashihikiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24ShotokuKingakuSashihikiKei1.Location = New System.Drawing.Point(4, 896)
        Me.lbl24ShotokuKingakuSashihikiKei1.Name = "lbl24ShotokuKingakuSashihikiKei1"
        Me.lbl24ShotokuKingakuSashihikiKei1.Size = New System.Drawing.Size(148, 36)
        Me.lbl24ShotokuKingakuSashihikiKei1.TabIndex = 2027
        Me.lbl24ShotokuKingakuSashihikiKei1.Text = "　　所得金額差引計"
        '
        'txt22NojiKumiaiHojinShotoku
        '
        Me.txt22NojiKumiaiHojinShotoku.BackColor = System.Drawing.Color.White
        Me.txt22NojiKumiaiHojinShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt22NojiKumiaiHojinShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txt22NojiKumiaiHojinShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt22NojiKumiaiHojinShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt22NojiKumiaiHojinShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt22NojiKumiaiHojinShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txt22NojiKumiaiHojinShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt22NojiKumiaiHojinShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt22NojiKumiaiHojinShotoku.Location = New System.Drawing.Point(265, 826)
        Me.txt22NojiKumiaiHojinShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt22NojiKumiaiHojinShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt22NojiKumiaiHojinShotoku.Name = "txt22NojiKumiaiHojinShotoku"
        Me.txt22NojiKumiaiHojinShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SkipToNextControl, GrapeCity.Win.Input.KeyActions.SkipToPreviousControl})
        Me.txt22NojiKumiaiHojinShotoku.Size = New System.Drawing.Size(136, 20)
        Me.txt22NojiKumiaiHojinShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txt22NojiKumiaiHojinShotoku.TabIndex = 21
        Me.txt22NojiKumiaiHojinShotoku.Value = Nothing
        '
        'txt19RingyoShotoku
        '
        Me.txt19RingyoShotoku.BackColor = System.Drawing.Color.White
        Me.txt19RingyoShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt19RingyoShotoku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txt19RingyoShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt19RingyoShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt19RingyoShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt19RingyoShotoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txt19RingyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt19RingyoShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt19RingyoShotoku.Location = New System.Drawing.Point(265, 712)
        Me.txt19RingyoShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt19RingyoShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt19RingyoShotoku.Name = "txt19RingyoShotoku"
        Me.txt19RingyoShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SkipToNextControl, GrapeCity.Win.Input.KeyActions.SkipToPreviousControl})
        Me.txt19RingyoShotoku.Size = New System.Drawing.Size(136, 20)
        Me.txt19RingyoShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txt19RingyoShotoku.TabIndex = 18
        Me.txt19RingyoShotoku.Value = Nothing
        '
        'lblNo25
        '
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo25.IsEllipse = True
        Me.lblNo25.Location = New System.Drawing.Point(245, 944)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(14, 14)
        Me.lblNo25.TabIndex = 2021
        Me.lblNo25.TabStop = False
        Me.lblNo25.Text = "24"
        Me.lblNo25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 894)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine31.TabIndex = 2020
        Me.JalnorexLine31.TabStop = False
        '
        'lbl23Shokei
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lbl23Shokei.Appearance = Appearance43
        Me.lbl23Shokei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl23Shokei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl23Shokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23Shokei.JustifyFull = True
        Me.lbl23Shokei.Location = New System.Drawing.Point(24, 858)
        Me.lbl23Shokei.Name = "lbl23Shokei"
        Me.lbl23Shokei.Size = New System.Drawing.Size(220, 36)
        Me.lbl23Shokei.TabIndex = 2019
        Me.lbl23Shokei.Text = "　小計　"
        '
        'lblNo24
        '
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo24.IsEllipse = True
        Me.lblNo24.Location = New System.Drawing.Point(245, 906)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(14, 14)
        Me.lblNo24.TabIndex = 2018
        Me.lblNo24.TabStop = False
        Me.lblNo24.Text = "23"
        Me.lblNo24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo23
        '
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo23.IsEllipse = True
        Me.lblNo23.Location = New System.Drawing.Point(245, 868)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(14, 14)
        Me.lblNo23.TabIndex = 2017
        Me.lblNo23.TabStop = False
        Me.lblNo23.Text = "22"
        Me.lblNo23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine30.Location = New System.Drawing.Point(20, 856)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine30.TabIndex = 2012
        Me.JalnorexLine30.TabStop = False
        '
        'lbl22NojiKumiaiHojinShotoku
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lbl22NojiKumiaiHojinShotoku.Appearance = Appearance44
        Me.lbl22NojiKumiaiHojinShotoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl22NojiKumiaiHojinShotoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl22NojiKumiaiHojinShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22NojiKumiaiHojinShotoku.JustifyFull = True
        Me.lbl22NojiKumiaiHojinShotoku.Location = New System.Drawing.Point(24, 820)
        Me.lbl22NojiKumiaiHojinShotoku.Name = "lbl22NojiKumiaiHojinShotoku"
        Me.lbl22NojiKumiaiHojinShotoku.Size = New System.Drawing.Size(220, 36)
        Me.lbl22NojiKumiaiHojinShotoku.TabIndex = 2011
        Me.lbl22NojiKumiaiHojinShotoku.Text = "　農事組合法人の農業に係る所得"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine29.Location = New System.Drawing.Point(20, 818)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine29.TabIndex = 2010
        Me.JalnorexLine29.TabStop = False
        '
        'lbl21ShakaiHokenIryoShotoku
        '
        Appearance45.TextVAlignAsString = "Middle"
        Me.lbl21ShakaiHokenIryoShotoku.Appearance = Appearance45
        Me.lbl21ShakaiHokenIryoShotoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl21ShakaiHokenIryoShotoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl21ShakaiHokenIryoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21ShakaiHokenIryoShotoku.JustifyFull = True
        Me.lbl21ShakaiHokenIryoShotoku.Location = New System.Drawing.Point(24, 782)
        Me.lbl21ShakaiHokenIryoShotoku.Name = "lbl21ShakaiHokenIryoShotoku"
        Me.lbl21ShakaiHokenIryoShotoku.Size = New System.Drawing.Size(220, 36)
        Me.lbl21ShakaiHokenIryoShotoku.TabIndex = 2009
        Me.lbl21ShakaiHokenIryoShotoku.Text = "社会保険等に係る医療の所得"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine28.Location = New System.Drawing.Point(20, 780)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine28.TabIndex = 2008
        Me.JalnorexLine28.TabStop = False
        '
        'lbl20KobutsuShotoku
        '
        Appearance46.TextVAlignAsString = "Middle"
        Me.lbl20KobutsuShotoku.Appearance = Appearance46
        Me.lbl20KobutsuShotoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl20KobutsuShotoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl20KobutsuShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20KobutsuShotoku.JustifyFull = True
        Me.lbl20KobutsuShotoku.Location = New System.Drawing.Point(24, 744)
        Me.lbl20KobutsuShotoku.Name = "lbl20KobutsuShotoku"
        Me.lbl20KobutsuShotoku.Size = New System.Drawing.Size(220, 36)
        Me.lbl20KobutsuShotoku.TabIndex = 2007
        Me.lbl20KobutsuShotoku.Text = "鉱物の掘採事業に係る所得"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine27.Location = New System.Drawing.Point(20, 742)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine27.TabIndex = 2006
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine26.Location = New System.Drawing.Point(20, 704)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 190)
        Me.JalnorexLine26.TabIndex = 2004
        Me.JalnorexLine26.TabStop = False
        '
        'lbl19RingyoShotoku
        '
        Appearance47.TextVAlignAsString = "Middle"
        Me.lbl19RingyoShotoku.Appearance = Appearance47
        Me.lbl19RingyoShotoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl19RingyoShotoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl19RingyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19RingyoShotoku.JustifyFull = True
        Me.lbl19RingyoShotoku.Location = New System.Drawing.Point(24, 706)
        Me.lbl19RingyoShotoku.Name = "lbl19RingyoShotoku"
        Me.lbl19RingyoShotoku.Size = New System.Drawing.Size(220, 36)
        Me.lbl19RingyoShotoku.TabIndex = 2003
        Me.lbl19RingyoShotoku.Text = "林業に係る所得"
        '
        'lblHikazeiShotoku
        '
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblHikazeiShotoku.Appearance = Appearance48
        Me.lblHikazeiShotoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHikazeiShotoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHikazeiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotoku.Location = New System.Drawing.Point(3, 706)
        Me.lblHikazeiShotoku.Name = "lblHikazeiShotoku"
        Me.lblHikazeiShotoku.Size = New System.Drawing.Size(16, 188)
        Me.lblHikazeiShotoku.TabIndex = 2002
        Me.lblHikazeiShotoku.Text = "非課税等所得"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 704)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine25.TabIndex = 1995
        Me.JalnorexLine25.TabStop = False
        '
        'lbl18SaiKariKei1
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.lbl18SaiKariKei1.Appearance = Appearance49
        Me.lbl18SaiKariKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl18SaiKariKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl18SaiKariKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18SaiKariKei1.JustifyFull = True
        Me.lbl18SaiKariKei1.Location = New System.Drawing.Point(4, 668)
        Me.lbl18SaiKariKei1.Name = "lbl18SaiKariKei1"
        Me.lbl18SaiKariKei1.Size = New System.Drawing.Size(152, 36)
        Me.lbl18SaiKariKei1.TabIndex = 1994
        Me.lbl18SaiKariKei1.Text = "　再仮計　"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 666)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine24.TabIndex = 1993
        Me.JalnorexLine24.TabStop = False
        '
        'lbl17GaikokuJigyoKizokuShotoku
        '
        Appearance50.TextVAlignAsString = "Middle"
        Me.lbl17GaikokuJigyoKizokuShotoku.Appearance = Appearance50
        Me.lbl17GaikokuJigyoKizokuShotoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl17GaikokuJigyoKizokuShotoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl17GaikokuJigyoKizokuShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17GaikokuJigyoKizokuShotoku.Location = New System.Drawing.Point(4, 630)
        Me.lbl17GaikokuJigyoKizokuShotoku.Name = "lbl17GaikokuJigyoKizokuShotoku"
        Me.lbl17GaikokuJigyoKizokuShotoku.Size = New System.Drawing.Size(240, 36)
        Me.lbl17GaikokuJigyoKizokuShotoku.TabIndex = 1992
        Me.lbl17GaikokuJigyoKizokuShotoku.Text = "　　外国の事業に帰属する所得"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine23.Location = New System.Drawing.Point(0, 629)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine23.TabIndex = 1991
        Me.JalnorexLine23.TabStop = False
        '
        'lbl16KariKei1
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.lbl16KariKei1.Appearance = Appearance51
        Me.lbl16KariKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl16KariKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl16KariKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16KariKei1.JustifyFull = True
        Me.lbl16KariKei1.Location = New System.Drawing.Point(4, 593)
        Me.lbl16KariKei1.Name = "lbl16KariKei1"
        Me.lbl16KariKei1.Size = New System.Drawing.Size(116, 36)
        Me.lbl16KariKei1.TabIndex = 1990
        Me.lbl16KariKei1.Text = "　仮計　"
        '
        'txt13TokuteiShintakuRiekiSonkinSannyu
        '
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.BackColor = System.Drawing.Color.White
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Location = New System.Drawing.Point(265, 487)
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Name = "txt13TokuteiShintakuRiekiSonkinSannyu"
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.SkipToNextControl, GrapeCity.Win.Input.KeyActions.SkipToPreviousControl})
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Size = New System.Drawing.Size(136, 20)
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.TabIndex = 12
        Me.txt13TokuteiShintakuRiekiSonkinSannyu.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 591)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine22.TabIndex = 1985
        Me.JalnorexLine22.TabStop = False
        '
        'txt08KaigaiSonshitsuJunbikinReinyu
        '
        Me.txt08KaigaiSonshitsuJunbikinReinyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
