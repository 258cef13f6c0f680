Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        ' 
        ' txtSonotaJimuToriatsukaiTesuryo
        ' 
        Me.txtSonotaJimuToriatsukaiTesuryo.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaJimuToriatsukaiTesuryo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJimuToriatsukaiTesuryo.TabIndex = 41
        CType(Me.txtSonotaJimuToriatsukaiTesuryo, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtSonotaJimuToriatsukaiTesuryo, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtSonotaJimuToriatsukaiTesuryo, GrapeCity.Win.Input.Number).Value = Nothing
        ' 
        ' JalnorexLine59
        ' 
        Me.JalnorexLine59.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(25, 212)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine59.TabIndex = 2496
        Me.JalnorexLine59.TabStop = False
        ' 
        ' lblSonotaSonotaIryo
        ' 
        Dim appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance207.TextVAlignAsString = "Middle"
        Me.lblSonotaSonotaIryo.Appearance = appearance207
        Me.lblSonotaSonotaIryo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaSonotaIryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaSonotaIryo.JustifyFull = True
        Me.lblSonotaSonotaIryo.Location = New System.Drawing.Point(29, 187)
        Me.lblSonotaSonotaIryo.Name = "lblSonotaSonotaIryo"
        Me.lblSonotaSonotaIryo.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaSonotaIryo.TabIndex = 2495
        Me.lblSonotaSonotaIryo.Text = "その他の医療収入"
        ' 
        ' txtSonotaSonotaIryo
        ' 
        Me.txtSonotaSonotaIryo.CalculateValue = CType(0, Decimal)
        Me.txtSonotaSonotaIryo.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtSonotaSonotaIryo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaSonotaIryo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaIryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaSonotaIryo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaSonotaIryo.Location = New System.Drawing.Point(277, 185)
        Me.txtSonotaSonotaIryo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaSonotaIryo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaSonotaIryo.Name = "txtSonotaSonotaIryo"
        Me.txtSonotaSonotaIryo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(5) {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(5) {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtSonotaSonotaIryo.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaSonotaIryo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaIryo.TabIndex = 40
        CType(Me.txtSonotaSonotaIryo, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtSonotaSonotaIryo, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtSonotaSonotaIryo, GrapeCity.Win.Input.Number).Value = Nothing
        ' 
        ' JalnorexLine52
        ' 
        Me.JalnorexLine52.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine52.Location = New System.Drawing.Point(25, 177)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine52.TabIndex = 2493
        Me.JalnorexLine52.TabStop = False
        ' 
        ' lblSonotaKenkoShindanJutakuIryo1
        ' 
        Dim appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance208.TextVAlignAsString = "Middle"
        Me.lblSonotaKenkoShindanJutakuIryo1.Appearance = appearance208
        Me.lblSonotaKenkoShindanJutakuIryo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaKenkoShindanJutakuIryo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKenkoShindanJutakuIryo1.JustifyFull = True
        Me.lblSonotaKenkoShindanJutakuIryo1.Location = New System.Drawing.Point(29, 145)
        Me.lblSonotaKenkoShindanJutakuIryo1.Name = "lblSonotaKenkoShindanJutakuIryo1"
        Me.lblSonotaKenkoShindanJutakuIryo1.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaKenkoShindanJutakuIryo1.TabIndex = 2492
        Me.lblSonotaKenkoShindanJutakuIryo1.Text = "健康診断、予防注射等受託"
        ' 
        ' txtSonotaKenkoShindanJutakuIryo
        ' 
        Me.txtSonotaKenkoShindanJutakuIryo.CalculateValue = CType(0, Decimal)
        Me.txtSonotaKenkoShindanJutakuIryo.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtSonotaKenkoShindanJutakuIryo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKenkoShindanJutakuIryo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKenkoShindanJutakuIryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKenkoShindanJutakuIryo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKenkoShindanJutakuIryo.Location = New System.Drawing.Point(277, 150)
        Me.txtSonotaKenkoShindanJutakuIryo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaKenkoShindanJutakuIryo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaKenkoShindanJutakuIryo.Name = "txtSonotaKenkoShindanJutakuIryo"
        Me.txtSonotaKenkoShindanJutakuIryo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(5) {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(5) {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtSonotaKenkoShindanJutakuIryo.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaKenkoShindanJutakuIryo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKenkoShindanJutakuIryo.TabIndex = 39
        CType(Me.txtSonotaKenkoShindanJutakuIryo, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtSonotaKenkoShindanJutakuIryo, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtSonotaKenkoShindanJutakuIryo, GrapeCity.Win.Input.Number).Value = Nothing
        ' 
        ' JalnorexLine55
        ' 
        Me.JalnorexLine55.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.Location = New System.Drawing.Point(25, 142)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine55.TabIndex = 2489
        Me.JalnorexLine55.TabStop = False
        ' 
        ' lblSonotaNyuinryoSagaku
        ' 
        Dim appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance209.TextVAlignAsString = "Middle"
        Me.lblSonotaNyuinryoSagaku.Appearance = appearance209
        Me.lblSonotaNyuinryoSagaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaNyuinryoSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaNyuinryoSagaku.JustifyFull = True
        Me.lblSonotaNyuinryoSagaku.Location = New System.Drawing.Point(29, 117)
        Me.lblSonotaNyuinryoSagaku.Name = "lblSonotaNyuinryoSagaku"
        Me.lblSonotaNyuinryoSagaku.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaNyuinryoSagaku.TabIndex = 2488
        Me.lblSonotaNyuinryoSagaku.Text = "入院料、ベッド代差額収入"
        ' 
        ' txtSonotaNyuinryoSagaku
        ' 
        Me.txtSonotaNyuinryoSagaku.CalculateValue = CType(0, Decimal)
        Me.txtSonotaNyuinryoSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtSonotaNyuinryoSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaNyuinryoSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaNyuinryoSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaNyuinryoSagaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaNyuinryoSagaku.Location = New System.Drawing.Point(277, 115)
        Me.txtSonotaNyuinryoSagaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaNyuinryoSagaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaNyuinryoSagaku.Name = "txtSonotaNyuinryoSagaku"
        Me.txtSonotaNyuinryoSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(5) {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(5) {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtSonotaNyuinryoSagaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaNyuinryoSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaNyuinryoSagaku.TabIndex = 38
        CType(Me.txtSonotaNyuinryoSagaku, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtSonotaNyuinryoSagaku, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtSonotaNyuinryoSagaku, GrapeCity.Win.Input.Number).Value = Nothing
        ' 
        ' JalnorexLine53
        ' 
        Me.JalnorexLine53.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine53.Location = New System.Drawing.Point(25, 107)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine53.TabIndex = 2486
        Me.JalnorexLine53.TabStop = False
        ' 
        ' lblSonotaJihiShinryo
        ' 
        Dim appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance210.TextVAlignAsString = "Middle"
        Me.lblSonotaJihiShinryo.Appearance = appearance210
        Me.lblSonotaJihiShinryo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaJihiShinryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaJihiShinryo.JustifyFull = True
        Me.lblSonotaJihiShinryo.Location = New System.Drawing.Point(29, 82)
        Me.lblSonotaJihiShinryo.Name = "lblSonotaJihiShinryo"
        Me.lblSonotaJihiShinryo.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaJihiShinryo.TabIndex = 2485
        Me.lblSonotaJihiShinryo.Text = "自費診療収入"
        ' 
        ' txtSonotaJihiShinryo
        ' 
        Me.txtSonotaJihiShinryo.CalculateValue = CType(0, Decimal)
        Me.txtSonotaJihiShinryo.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtSonotaJihiShinryo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaJihiShinryo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJihiShinryo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaJihiShinryo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaJihiShinryo.Location = New System.Drawing.Point(277, 80)
        Me.txtSonotaJihiShinryo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaJihiShinryo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaJihiShinryo.Name = "txtSonotaJihiShinryo"
        Me.txtSonotaJihiShinryo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(5) {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(5) {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtSonotaJihiShinryo.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaJihiShinryo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJihiShinryo.TabIndex = 37
        CType(Me.txtSonotaJihiShinryo, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtSonotaJihiShinryo, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtSonotaJihiShinryo, GrapeCity.Win.Input.Number).Value = Nothing
        ' 
        ' JalnorexLine50
        ' 
        Me.JalnorexLine50.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(25, 37)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine50.TabIndex = 2483
        Me.JalnorexLine50.TabStop = False
        ' 
        ' JalnorexLine51
        ' 
        Me.JalnorexLine51.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(25, 72)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(385, 1)
        Me.JalnorexLine51.TabIndex = 2482
        Me.JalnorexLine51.TabStop = False
        ' 
        ' lblSonotaKaigoHoken
        ' 
        Dim appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance277.TextVAlignAsString = "Middle"
        Me.lblSonotaKaigoHoken.Appearance = appearance277
        Me.lblSonotaKaigoHoken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaKaigoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKaigoHoken.JustifyFull = True
        Me.lblSonotaKaigoHoken.Location = New System.Drawing.Point(29, 47)
        Me.lblSonotaKaigoHoken.Name = "lblSonotaKaigoHoken"
        Me.lblSonotaKaigoHoken.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaKaigoHoken.TabIndex = 2481
        Me.lblSonotaKaigoHoken.Text = "介護保険法"
        ' 
        ' lblSonotaRodoshaSaigaiHoshoHoken
        ' 
        Dim appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance278.TextVAlignAsString = "Middle"
        Me.lblSonotaRodoshaSaigaiHoshoHoken.Appearance = appearance278
        Me.lblSonotaRodoshaSaigaiHoshoHoken.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaRodoshaSaigaiHoshoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaRodoshaSaigaiHoshoHoken.JustifyFull = True
        Me.lblSonotaRodoshaSaigaiHoshoHoken.Location = New System.Drawing.Point(29, 12)
        Me.lblSonotaRodoshaSaigaiHoshoHoken.Name = "lblSonotaRodoshaSaigaiHoshoHoken"
        Me.lblSonotaRodoshaSaigaiHoshoHoken.Size = New System.Drawing.Size(238, 16)
        Me.lblSonotaRodoshaSaigaiHoshoHoken.TabIndex = 2480
        Me.lblSonotaRodoshaSaigaiHoshoHoken.Text = "労働者災害補償保険法"
        ' 
        ' txtSonotaKaigoHoken
        ' 
        Me.txtSonotaKaigoHoken.CalculateValue = CType(0, Decimal)
        Me.txtSonotaKaigoHoken.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtSonotaKaigoHoken.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKaigoHoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaigoHoken.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKaigoHoken.Location = New System.Drawing.Point(277, 45)
        Me.txtSonotaKaigoHoken.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaKaigoHoken.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaKaigoHoken.Name = "txtSonotaKaigoHoken"
        Me.txtSonotaKaigoHoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(5) {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(5) {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtSonotaKaigoHoken.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaKaigoHoken.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigoHoken.TabIndex = 36
        CType(Me.txtSonotaKaigoHoken, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtSonotaKaigoHoken, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtSonotaKaigoHoken, GrapeCity.Win.Input.Number).Value = Nothing
        ' 
        ' txtSonotaRodoshaSaigaiHoshoHoken
        ' 
        Me.txtSonotaRodoshaSaigaiHoshoHoken.CalculateValue = CType(0, Decimal)
        Me.txtSonotaRodoshaSaigaiHoshoHoken.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtSonotaRodoshaSaigaiHoshoHoken.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaRodoshaSaigaiHoshoHoken.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaRodoshaSaigaiHoshoHoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaRodoshaSaigaiHoshoHoken.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaRodoshaSaigaiHoshoHoken.Location = New System.Drawing.Point(277, 15)
        Me.txtSonotaRodoshaSaigaiHoshoHoken.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaRodoshaSaigaiHoshoHoken.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaRodoshaSaigaiHoshoHoken.Name = "txtSonotaRodoshaSaigaiHoshoHoken"
        Me.txtSonotaRodoshaSaigaiHoshoHoken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String(5) {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions(5) {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.TabForward, GrapeCity.Win.Input.KeyActions.TabBackward})
        Me.txtSonotaRodoshaSaigaiHoshoHoken.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaRodoshaSaigaiHoshoHoken.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaRodoshaSaigaiHoshoHoken.TabIndex = 35
        CType(Me.txtSonotaRodoshaSaigaiHoshoHoken, GrapeCity.Win.Input.EditBase).TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        CType(Me.txtSonotaRodoshaSaigaiHoshoHoken, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtSonotaRodoshaSaigaiHoshoHoken, GrapeCity.Win.Input.Number).Value = Nothing
        ' 
        ' JalnorexLine49
        ' 
        Me.JalnorexLine49.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(270, 1)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 808)
        Me.JalnorexLine49.TabIndex = 2477
        Me.JalnorexLine49.TabStop = False
        ' 
        ' lblSonotaShunyuKingaku
        ' 
        Me.lblSonotaShunyuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaShunyuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaShunyuKingaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSonotaShunyuKingaku.IsVertical = True
        Me.lblSonotaShunyuKingaku.Location = New System.Drawing.Point(4, 4)
        Me.lblSonotaShunyuKingaku.Name = "lblSonotaShunyuKingaku"
        Me.lblSonotaShunyuKingaku.Size = New System.Drawing.Size(20, 766)
        Me.lblSonotaShunyuKingaku.TabIndex = 2453
        Me.lblSonotaShunyuKingaku.TabStop = False
        Me.lblSonotaShunyuKingaku.Text = "そ　　の　　他　　の　　収　　入　　金　　額"
        Me.lblSonotaShunyuKingaku.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        ' JalnorexLine28
        ' 
        Me.JalnorexLine28.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine28.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.LineWidth = 2
        Me.JalnorexLine28.Location = New System.Drawing.Point(2, 807)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(407, 2)
        Me.JalnorexLine28.TabIndex = 2445
        Me.JalnorexLine28.TabStop = False
        ' 
        ' JalnorexLine29
        ' 
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine29.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.LineWidth = 2
        Me.JalnorexLine29.Location = New System.Drawing.Point(409, 2)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(2, 807)
        Me.JalnorexLine29.TabIndex = 2444
        Me.JalnorexLine29.TabStop = False
        ' 
        ' JalnorexLine30
        ' 
        Me.JalnorexLine30.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine30.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.LineWidth = 2
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(2, 807)
        Me.JalnorexLine30.TabIndex = 2443
        Me.JalnorexLine30.TabStop = False
        ' 
        ' JalnorexLine31
        ' 
        Me.JalnorexLine31.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine31.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(411, 2)
        Me.JalnorexLine31.TabIndex = 2442
        Me.JalnorexLine31.TabStop = False
        ' 
        ' lblTani2
        ' 
        Me.lblTani2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Dim appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance279.TextHAlignAsString = "Center"
        appearance279.TextVAlignAsString = "Middle"
        Me.lblTani2.Appearance = appearance279
        Me.lblTani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani2.Location = New System.Drawing.Point(394, 2)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(15, 15)
        Me.lblTani2.TabIndex = 2438
        Me.lblTani2.Text = "円"
        ' 
        ' JalnorexLine35
        ' 
        Me.JalnorexLine35.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(25, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 772)
        Me.JalnorexLine35.TabIndex = 2263
        Me.JalnorexLine35.TabStop = False
        ' 
        ' lblTitle2
        ' 
        Me.lblTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(12, 356)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(243, 20)
        Me.lblTitle2.TabIndex = 1283
        Me.lblTitle2.Text = "計算の基礎とする収入金額の計算"
        ' 
        ' pnlTop
        ' 
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingaku8)
        Me.pnlTop.Controls.Add(Me.txtKazeihyojunShotokukingaku)
        Me.pnlTop.Controls.Add(Me.txtTokiShotokuKingaku)
        Me.pnlTop.Controls.Add(Me.txtKurikoshikessonTokiKojogaku)
        Me.pnlTop.Controls.Add(Me.txtIryohokengyoSoShunyu)
        Me.pnlTop.Controls.Add(Me.txtShakaihokenIryoShunyu)
        Me.pnlTop.Controls.Add(Me.txtTochiJoto)
        Me.pnlTop.Controls.Add(Me.JalnorexLine15)
        Me.pnlTop.Controls.Add(Me.JalnorexLine14)
        Me.pnlTop.Controls.Add(Me.lblKazeihyojunShotokukingakuNo)
        Me.pnlTop.Controls.Add(Me.lblKurikoshikessonTokiKojogakuNo)
        Me.pnlTop.Controls.Add(Me.lblTokiShotokuKingakuNo)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingakuNo)
        Me.pnlTop.Controls.Add(Me.lblIryohokengyoSoShunyuNo)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenIryoShunyuNo)
        Me.pnlTop.Controls.Add(Me.lblTochiJotoNo)
        Me.pnlTop.Controls.Add(Me.lblSonotaShotokuKingakuNo)
        Me.pnlTop.Controls.Add(Me.lblKazeihyojunShotokukingaku2)
        Me.pnlTop.Controls.Add(Me.lblKazeihyojunShotokukingaku1)
        Me.pnlTop.Controls.Add(Me.lblKurikoshikessonTokiKojogaku)
        Me.pnlTop.Controls.Add(Me.lblTokiShotokuKingaku2)
        Me.pnlTop.Controls.Add(Me.lblTokiShotokuKingaku1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine7)
        Me.pnlTop.Controls.Add(Me.JalnorexLine38)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingaku7)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingaku6)
        Me.pnlTop.Controls.Add(Me.JalnorexLine37)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingaku5)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingaku4)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingaku2)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingaku3)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKingaku1)
        Me.pnlTop.Controls.Add(Me.lblIryohokengyoSoShunyu3)
        Me.pnlTop.Controls.Add(Me.lblIryohokengyoSoShunyu2)
        Me.pnlTop.Controls.Add(Me.lblIryohokengyoSoShunyu1)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenIryoShunyu3)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenIryoShunyu2)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenIryoShunyu1)
        Me.pnlTop.Controls.Add(Me.lblTochiJoto)
        Me.pnlTop.Controls.Add(Me.lblSonotaShotokuKingaku)
        Me.pnlTop.Controls.Add(Me.lblIryohokengyoShokuKingaku)
        Me.pnlTop.Controls.Add(Me.txtShakaihokenShotokuKingaku)
        Me.pnlTop.Controls.Add(Me.JalnorexLine17)
        Me.pnlTop.Controls.Add(Me.JalnorexLine6)
        Me.pnlTop.Controls.Add(Me.JalnorexLine1)
        Me.pnlTop.Controls.Add(Me.lblSoShotokuKingaku)
        Me.pnlTop.Controls.Add(Me.lblShotokuKubun3)
        Me.pnlTop.Controls.Add(Me.lblShotokuKubun2)
        Me.pnlTop.Controls.Add(Me.lblShotokuKubun1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine13)
        Me.pnlTop.Controls.Add(Me.lblKeisanKisoShunyuKingaku2)
        Me.pnlTop.Controls.Add(Me.lblKeisanKisoShunyuKingaku1)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKeisan2)
        Me.pnlTop.Controls.Add(Me.lblShakaihokenShotokuKeisan1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine12)
        Me.pnlTop.Controls.Add(Me.lblKazeishotokuKingakuKeisan2)
        Me.pnlTop.Controls.Add(Me.lblKazeishotokuKingakuKeisan1)
        Me.pnlTop.Controls.Add(Me.JalnorexLine10)
        Me.pnlTop.Controls.Add(Me.JalnorexLine9)
        Me.pnlTop.Controls.Add(Me.JalnorexLine8)
        Me.pnlTop.Controls.Add(Me.JalnorexLine5)
        Me.pnlTop.Controls.Add(Me.JalnorexLine4)
        Me.pnlTop.Controls.Add(Me.JalnorexLine3)
        Me.pnlTop.Controls.Add(Me.JalnorexLine2)
        Me.pnlTop.Controls.Add(Me.txtIryohokengyoShokuKingaku)
        Me.pnlTop.Controls.Add(Me.txtSonotaShotokuKingaku)
        Me.pnlTop.Controls.Add(Me.txtSoShotokuKingaku)
        Me.pnlTop.Controls.Add(Me.JalnorexLine63)
        Me.pnlTop.Controls.Add(Me.JalnorexLine91)
        Me.pnlTop.Controls.Add(Me.lblIryohokengyoShokuKingakuNo)
        Me.pnlTop.Controls.Add(Me.lblSoShotokuKingakuNo)
        Me.pnlTop.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTop.Location = New System.Drawing.Point(0, 0)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(820, 331)
        Me.pnlTop.TabIndex = 1
        Me.pnlTop.TabStop = True
        ' 
        ' lblShakaihokenShotokuKingaku8
        ' 
        Dim appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance309.TextHAlignAsString = "Center"
        appearance309.TextVAlignAsString = "Middle"
        Me.lblShakaihokenShotokuKingaku8.Appearance = appearance309
        Me.lblShakaihokenShotokuKingaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaihokenShotokuKingaku8.Location = New System.Drawing.Point(615, 205)
        Me.lblShakaihokenShotokuKingaku8.Name = "lblShakaihokenShotokuKingaku8"
        Me.lblShakaihokenShotokuKingaku8.Size = New System.Drawing.Size(8, 24)
        Me.lblShakaihokenShotokuKingaku8.TabIndex = 2455
        Me.lblShakaihokenShotokuKingaku8.Text = ")"
        ' 
        ' txtKazeihyojunShotokukingaku
        ' 
        CType(Me.txtKazeihyojunShotokukingaku, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeihyojunShotokukingaku.CalculateValue = CType(0, Decimal)
        Me.txtKazeihyojunShotokukingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        CType(Me.txtKazeihyojunShotokukingaku, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeihyojunShotokukingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeihyojunShotokukingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightTop, False, GrapeCity.Win.Input.Visibility.Auto, Global.System.Windows.Forms.FlatStyle.System)
        Me.txtKazeihyojunShotokukingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeihyojunShotokukingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeihyojunShotokukingaku.Location = New System.Drawing.Point(686, 305)
    End Sub

End Class
