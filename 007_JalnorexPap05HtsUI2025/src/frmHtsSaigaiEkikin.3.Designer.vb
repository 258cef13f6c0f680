Partial Public Class frmHtsSaigaiEkikin
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtLastTorikuzushiNendoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtLastTorikuzushiNendoGaku.Location = New System.Drawing.Point(280, 322)
        Me.txtLastTorikuzushiNendoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtLastTorikuzushiNendoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtLastTorikuzushiNendoGaku.Name = "txtLastTorikuzushiNendoGaku"
        Me.txtLastTorikuzushiNendoGaku.ReadOnly = True
        Me.txtLastTorikuzushiNendoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtLastTorikuzushiNendoGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtLastTorikuzushiNendoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtLastTorikuzushiNendoGaku.TabIndex = 7
        Me.txtLastTorikuzushiNendoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtLastTorikuzushiNendoGaku.Value = Nothing
        '
        'txtHokenkinHotenGaku
        '
        Me.txtHokenkinHotenGaku.BackColor = System.Drawing.Color.White
        Me.txtHokenkinHotenGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHokenkinHotenGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtHokenkinHotenGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHokenkinHotenGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHokenkinHotenGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHokenkinHotenGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenkinHotenGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHokenkinHotenGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHokenkinHotenGaku.Location = New System.Drawing.Point(280, 261)
        Me.txtHokenkinHotenGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHokenkinHotenGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHokenkinHotenGaku.Name = "txtHokenkinHotenGaku"
        Me.txtHokenkinHotenGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHokenkinHotenGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtHokenkinHotenGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenkinHotenGaku.TabIndex = 5
        Me.txtHokenkinHotenGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHokenkinHotenGaku.Value = Nothing
        '
        'txtTorikuzushiGaku
        '
        Me.txtTorikuzushiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTorikuzushiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTorikuzushiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtTorikuzushiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTorikuzushiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTorikuzushiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTorikuzushiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTorikuzushiGaku.Location = New System.Drawing.Point(280, 201)
        Me.txtTorikuzushiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTorikuzushiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTorikuzushiGaku.Name = "txtTorikuzushiGaku"
        Me.txtTorikuzushiGaku.ReadOnly = True
        Me.txtTorikuzushiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.PreviousCharOrClearSelection, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTorikuzushiGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtTorikuzushiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTorikuzushiGaku.TabIndex = 4
        Me.txtTorikuzushiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTorikuzushiGaku.Value = Nothing
        '
        'txtShuzenLateKanryoNendoTo
        '
        Me.txtShuzenLateKanryoNendoTo.ButtonWidth = 15
        Me.txtShuzenLateKanryoNendoTo.CmbEraWidth = 21
        Me.txtShuzenLateKanryoNendoTo.Day = 0
        Me.txtShuzenLateKanryoNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtShuzenLateKanryoNendoTo.Era = "令和"
        Me.txtShuzenLateKanryoNendoTo.EraNumber = 5
        Me.txtShuzenLateKanryoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtShuzenLateKanryoNendoTo.EraSetting = True
        Me.txtShuzenLateKanryoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuzenLateKanryoNendoTo.Location = New System.Drawing.Point(277, 152)
        Me.txtShuzenLateKanryoNendoTo.Month = 0
        Me.txtShuzenLateKanryoNendoTo.Name = "txtShuzenLateKanryoNendoTo"
        Me.txtShuzenLateKanryoNendoTo.Size = New System.Drawing.Size(131, 20)
        Me.txtShuzenLateKanryoNendoTo.TabIndex = 3
        Me.txtShuzenLateKanryoNendoTo.Value = New Date(CType(0, Long))
        Me.txtShuzenLateKanryoNendoTo.Year = 0
        '
        'txtShuzenLateKanryoNendoFrom
        '
        Me.txtShuzenLateKanryoNendoFrom.ButtonWidth = 15
        Me.txtShuzenLateKanryoNendoFrom.CmbEraWidth = 21
        Me.txtShuzenLateKanryoNendoFrom.Day = 0
        Me.txtShuzenLateKanryoNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtShuzenLateKanryoNendoFrom.Era = "令和"
        Me.txtShuzenLateKanryoNendoFrom.EraNumber = 5
        Me.txtShuzenLateKanryoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtShuzenLateKanryoNendoFrom.EraSetting = True
        Me.txtShuzenLateKanryoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuzenLateKanryoNendoFrom.Location = New System.Drawing.Point(277, 128)
        Me.txtShuzenLateKanryoNendoFrom.Month = 0
        Me.txtShuzenLateKanryoNendoFrom.Name = "txtShuzenLateKanryoNendoFrom"
        Me.txtShuzenLateKanryoNendoFrom.Size = New System.Drawing.Size(131, 20)
        Me.txtShuzenLateKanryoNendoFrom.TabIndex = 2
        Me.txtShuzenLateKanryoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtShuzenLateKanryoNendoFrom.Year = 0
        '
        'txtSaigaiAfter1YearDate
        '
        Me.txtSaigaiAfter1YearDate.ButtonWidth = 15
        Me.txtSaigaiAfter1YearDate.CmbEraWidth = 21
        Me.txtSaigaiAfter1YearDate.Day = 0
        Me.txtSaigaiAfter1YearDate.DefaultValue = New Date(CType(0, Long))
        Me.txtSaigaiAfter1YearDate.Era = "令和"
        Me.txtSaigaiAfter1YearDate.EraNumber = 5
        Me.txtSaigaiAfter1YearDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtSaigaiAfter1YearDate.EraSetting = True
        Me.txtSaigaiAfter1YearDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiAfter1YearDate.Location = New System.Drawing.Point(277, 81)
        Me.txtSaigaiAfter1YearDate.Month = 0
        Me.txtSaigaiAfter1YearDate.Name = "txtSaigaiAfter1YearDate"
        Me.txtSaigaiAfter1YearDate.Size = New System.Drawing.Size(131, 20)
        Me.txtSaigaiAfter1YearDate.TabIndex = 1
        Me.txtSaigaiAfter1YearDate.Value = New Date(CType(0, Long))
        Me.txtSaigaiAfter1YearDate.Year = 0
        '
        'txtSaigaiDate
        '
        Me.txtSaigaiDate.ButtonWidth = 15
        Me.txtSaigaiDate.CmbEraWidth = 21
        Me.txtSaigaiDate.Day = 0
        Me.txtSaigaiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtSaigaiDate.Era = "令和"
        Me.txtSaigaiDate.EraNumber = 5
        Me.txtSaigaiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtSaigaiDate.EraSetting = True
        Me.txtSaigaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiDate.Location = New System.Drawing.Point(277, 21)
        Me.txtSaigaiDate.Month = 0
        Me.txtSaigaiDate.Name = "txtSaigaiDate"
        Me.txtSaigaiDate.Size = New System.Drawing.Size(131, 20)
        Me.txtSaigaiDate.TabIndex = 0
        Me.txtSaigaiDate.Value = New Date(CType(0, Long))
        Me.txtSaigaiDate.Year = 0
        '
        'lblKimatsuSaigaiTokubetsuZandakaNo
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.Appearance = Appearance27
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.Location = New System.Drawing.Point(659, 428)
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.Name = "lblKimatsuSaigaiTokubetsuZandakaNo"
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.Size = New System.Drawing.Size(20, 46)
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.TabIndex = 0
        Me.lblKimatsuSaigaiTokubetsuZandakaNo.Text = "16"
        '
        'lblTokiEkikinSannyuGakuNo
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblTokiEkikinSannyuGakuNo.Appearance = Appearance28
        Me.lblTokiEkikinSannyuGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiEkikinSannyuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiEkikinSannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiEkikinSannyuGakuNo.Location = New System.Drawing.Point(659, 368)
        Me.lblTokiEkikinSannyuGakuNo.Name = "lblTokiEkikinSannyuGakuNo"
        Me.lblTokiEkikinSannyuGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblTokiEkikinSannyuGakuNo.TabIndex = 0
        Me.lblTokiEkikinSannyuGakuNo.Text = "15"
        '
        'lblZenkiEkikinSannyuGakuNo
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblZenkiEkikinSannyuGakuNo.Appearance = Appearance29
        Me.lblZenkiEkikinSannyuGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiEkikinSannyuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiEkikinSannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiEkikinSannyuGakuNo.Location = New System.Drawing.Point(659, 308)
        Me.lblZenkiEkikinSannyuGakuNo.Name = "lblZenkiEkikinSannyuGakuNo"
        Me.lblZenkiEkikinSannyuGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblZenkiEkikinSannyuGakuNo.TabIndex = 0
        Me.lblZenkiEkikinSannyuGakuNo.Text = "14"
        '
        'lblSashihikiKimatsuGenzaiGakuNo
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblSashihikiKimatsuGenzaiGakuNo.Appearance = Appearance30
        Me.lblSashihikiKimatsuGenzaiGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiKimatsuGenzaiGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKimatsuGenzaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKimatsuGenzaiGakuNo.Location = New System.Drawing.Point(659, 248)
        Me.lblSashihikiKimatsuGenzaiGakuNo.Name = "lblSashihikiKimatsuGenzaiGakuNo"
        Me.lblSashihikiKimatsuGenzaiGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblSashihikiKimatsuGenzaiGakuNo.TabIndex = 0
        Me.lblSashihikiKimatsuGenzaiGakuNo.Text = "13"
        '
        'lblTokiTorikuzushiTotalNo
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblTokiTorikuzushiTotalNo.Appearance = Appearance31
        Me.lblTokiTorikuzushiTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiTorikuzushiTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiTorikuzushiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiTorikuzushiTotalNo.Location = New System.Drawing.Point(659, 188)
        Me.lblTokiTorikuzushiTotalNo.Name = "lblTokiTorikuzushiTotalNo"
        Me.lblTokiTorikuzushiTotalNo.Size = New System.Drawing.Size(20, 46)
        Me.lblTokiTorikuzushiTotalNo.TabIndex = 0
        Me.lblTokiTorikuzushiTotalNo.Text = "12"
        '
        'lblShuzenIgaiTorikuzushiGakuNo
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblShuzenIgaiTorikuzushiGakuNo.Appearance = Appearance32
        Me.lblShuzenIgaiTorikuzushiGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenIgaiTorikuzushiGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenIgaiTorikuzushiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenIgaiTorikuzushiGakuNo.Location = New System.Drawing.Point(659, 127)
        Me.lblShuzenIgaiTorikuzushiGakuNo.Name = "lblShuzenIgaiTorikuzushiGakuNo"
        Me.lblShuzenIgaiTorikuzushiGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblShuzenIgaiTorikuzushiGakuNo.TabIndex = 0
        Me.lblShuzenIgaiTorikuzushiGakuNo.Text = "11"
        '
        'lblShuzenTorikuzushiGakuNo
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblShuzenTorikuzushiGakuNo.Appearance = Appearance33
        Me.lblShuzenTorikuzushiGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenTorikuzushiGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenTorikuzushiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenTorikuzushiGakuNo.Location = New System.Drawing.Point(659, 70)
        Me.lblShuzenTorikuzushiGakuNo.Name = "lblShuzenTorikuzushiGakuNo"
        Me.lblShuzenTorikuzushiGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblShuzenTorikuzushiGakuNo.TabIndex = 0
        Me.lblShuzenTorikuzushiGakuNo.Text = "10"
        '
        'lblKishuGenzaiGakuNo
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKishuGenzaiGakuNo.Appearance = Appearance34
        Me.lblKishuGenzaiGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKishuGenzaiGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKishuGenzaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuGenzaiGakuNo.Location = New System.Drawing.Point(659, 8)
        Me.lblKishuGenzaiGakuNo.Name = "lblKishuGenzaiGakuNo"
        Me.lblKishuGenzaiGakuNo.Size = New System.Drawing.Size(20, 51)
        Me.lblKishuGenzaiGakuNo.TabIndex = 0
        Me.lblKishuGenzaiGakuNo.Text = "9"
        '
        'lblEkikinSannyuGakuNo
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblEkikinSannyuGakuNo.Appearance = Appearance35
        Me.lblEkikinSannyuGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEkikinSannyuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEkikinSannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEkikinSannyuGakuNo.Location = New System.Drawing.Point(251, 428)
        Me.lblEkikinSannyuGakuNo.Name = "lblEkikinSannyuGakuNo"
        Me.lblEkikinSannyuGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblEkikinSannyuGakuNo.TabIndex = 0
        Me.lblEkikinSannyuGakuNo.Text = "8"
        '
        'lblYoTorikuzushiGakuNo
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblYoTorikuzushiGakuNo.Appearance = Appearance36
        Me.lblYoTorikuzushiGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoTorikuzushiGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoTorikuzushiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoTorikuzushiGakuNo.Location = New System.Drawing.Point(251, 368)
        Me.lblYoTorikuzushiGakuNo.Name = "lblYoTorikuzushiGakuNo"
        Me.lblYoTorikuzushiGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblYoTorikuzushiGakuNo.TabIndex = 0
        Me.lblYoTorikuzushiGakuNo.Text = "7"
        '
        'lblLastTorikuzushiNendoGakuNo
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblLastTorikuzushiNendoGakuNo.Appearance = Appearance37
        Me.lblLastTorikuzushiNendoGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblLastTorikuzushiNendoGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblLastTorikuzushiNendoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLastTorikuzushiNendoGakuNo.Location = New System.Drawing.Point(251, 308)
        Me.lblLastTorikuzushiNendoGakuNo.Name = "lblLastTorikuzushiNendoGakuNo"
        Me.lblLastTorikuzushiNendoGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblLastTorikuzushiNendoGakuNo.TabIndex = 0
        Me.lblLastTorikuzushiNendoGakuNo.Text = "6"
        '
        'lblHokenkinHotenGakuNo
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblHokenkinHotenGakuNo.Appearance = Appearance38
        Me.lblHokenkinHotenGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHokenkinHotenGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHokenkinHotenGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenkinHotenGakuNo.Location = New System.Drawing.Point(251, 248)
        Me.lblHokenkinHotenGakuNo.Name = "lblHokenkinHotenGakuNo"
        Me.lblHokenkinHotenGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblHokenkinHotenGakuNo.TabIndex = 0
        Me.lblHokenkinHotenGakuNo.Text = "5"
        '
        'lblTorikuzushiGakuNo
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTorikuzushiGakuNo.Appearance = Appearance39
        Me.lblTorikuzushiGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTorikuzushiGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTorikuzushiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikuzushiGakuNo.Location = New System.Drawing.Point(251, 188)
        Me.lblTorikuzushiGakuNo.Name = "lblTorikuzushiGakuNo"
        Me.lblTorikuzushiGakuNo.Size = New System.Drawing.Size(20, 46)
        Me.lblTorikuzushiGakuNo.TabIndex = 0
        Me.lblTorikuzushiGakuNo.Text = "4"
        '
        'lblShuzenLateKanryoNendoNo
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblShuzenLateKanryoNendoNo.Appearance = Appearance40
        Me.lblShuzenLateKanryoNendoNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuzenLateKanryoNendoNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuzenLateKanryoNendoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuzenLateKanryoNendoNo.Location = New System.Drawing.Point(251, 128)
        Me.lblShuzenLateKanryoNendoNo.Name = "lblShuzenLateKanryoNendoNo"
        Me.lblShuzenLateKanryoNendoNo.Size = New System.Drawing.Size(20, 46)
        Me.lblShuzenLateKanryoNendoNo.TabIndex = 0
        Me.lblShuzenLateKanryoNendoNo.Text = "3"
        '
        'lblSaigaiAfter1YearDateNo
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblSaigaiAfter1YearDateNo.Appearance = Appearance41
        Me.lblSaigaiAfter1YearDateNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiAfter1YearDateNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiAfter1YearDateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiAfter1YearDateNo.Location = New System.Drawing.Point(251, 68)
        Me.lblSaigaiAfter1YearDateNo.Name = "lblSaigaiAfter1YearDateNo"
        Me.lblSaigaiAfter1YearDateNo.Size = New System.Drawing.Size(20, 46)
        Me.lblSaigaiAfter1YearDateNo.TabIndex = 0
        Me.lblSaigaiAfter1YearDateNo.Text = "2"
        '
        'lblSaigaiDateNo
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblSaigaiDateNo.Appearance = Appearance42
        Me.lblSaigaiDateNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiDateNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiDateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiDateNo.Location = New System.Drawing.Point(251, 8)
        Me.lblSaigaiDateNo.Name = "lblSaigaiDateNo"
        Me.lblSaigaiDateNo.Size = New System.Drawing.Size(20, 46)
        Me.lblSaigaiDateNo.TabIndex = 0
        Me.lblSaigaiDateNo.Text = "1"
        '
        'lblSaigaiEkikinMeisai
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblSaigaiEkikinMeisai.Appearance = Appearance43
        Me.lblSaigaiEkikinMeisai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiEkikinMeisai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiEkikinMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiEkikinMeisai.JustifyFull = True
        Me.lblSaigaiEkikinMeisai.Location = New System.Drawing.Point(59, 487)
        Me.lblSaigaiEkikinMeisai.Name = "lblSaigaiEkikinMeisai"
        Me.lblSaigaiEkikinMeisai.Size = New System.Drawing.Size(706, 18)
        Me.lblSaigaiEkikinMeisai.TabIndex = 0
        Me.lblSaigaiEkikinMeisai.Text = "当期において被災資産に係る修繕費用等として損金の額に算入した金額の明細"
        '
        'lblKimatsuSaigaiTokubetsuZandaka2
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblKimatsuSaigaiTokubetsuZandaka2.Appearance = Appearance44
        Me.lblKimatsuSaigaiTokubetsuZandaka2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuSaigaiTokubetsuZandaka2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuSaigaiTokubetsuZandaka2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuSaigaiTokubetsuZandaka2.Location = New System.Drawing.Point(447, 451)
        Me.lblKimatsuSaigaiTokubetsuZandaka2.Name = "lblKimatsuSaigaiTokubetsuZandaka2"
        Me.lblKimatsuSaigaiTokubetsuZandaka2.Size = New System.Drawing.Size(203, 18)
        Me.lblKimatsuSaigaiTokubetsuZandaka2.TabIndex = 0
        Me.lblKimatsuSaigaiTokubetsuZandaka2.Text = "(13)-(14)-(15)"
        '
        'lblKimatsuSaigaiTokubetsuZandaka1
        '
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblKimatsuSaigaiTokubetsuZandaka1.Appearance = Appearance45
        Me.lblKimatsuSaigaiTokubetsuZandaka1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuSaigaiTokubetsuZandaka1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuSaigaiTokubetsuZandaka1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuSaigaiTokubetsuZandaka1.JustifyFull = True
        Me.lblKimatsuSaigaiTokubetsuZandaka1.Location = New System.Drawing.Point(447, 433)
        Me.lblKimatsuSaigaiTokubetsuZandaka1.Name = "lblKimatsuSaigaiTokubetsuZandaka1"
        Me.lblKimatsuSaigaiTokubetsuZandaka1.Size = New System.Drawing.Size(203, 18)
        Me.lblKimatsuSaigaiTokubetsuZandaka1.TabIndex = 0
        Me.lblKimatsuSaigaiTokubetsuZandaka1.Text = "期末災害損失特別勘定残高"
        '
        'lblTokiEkikinSannyuGaku3
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblTokiEkikinSannyuGaku3.Appearance = Appearance46
        Me.lblTokiEkikinSannyuGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiEkikinSannyuGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiEkikinSannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiEkikinSannyuGaku3.Location = New System.Drawing.Point(475, 400)
        Me.lblTokiEkikinSannyuGaku3.Name = "lblTokiEkikinSannyuGaku3"
        Me.lblTokiEkikinSannyuGaku3.Size = New System.Drawing.Size(175, 18)
        Me.lblTokiEkikinSannyuGaku3.TabIndex = 0
        Me.lblTokiEkikinSannyuGaku3.Text = "(8)"
        '
        'lblTokiEkikinSannyuGaku2
        '
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblTokiEkikinSannyuGaku2.Appearance = Appearance47
        Me.lblTokiEkikinSannyuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiEkikinSannyuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiEkikinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiEkikinSannyuGaku2.JustifyFull = True
        Me.lblTokiEkikinSannyuGaku2.Location = New System.Drawing.Point(475, 382)
        Me.lblTokiEkikinSannyuGaku2.Name = "lblTokiEkikinSannyuGaku2"
        Me.lblTokiEkikinSannyuGaku2.Size = New System.Drawing.Size(175, 18)
        Me.lblTokiEkikinSannyuGaku2.TabIndex = 0
        Me.lblTokiEkikinSannyuGaku2.Text = "に算入すべき金額"
        '
        'lblTokiEkikinSannyuGaku1
        '
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblTokiEkikinSannyuGaku1.Appearance = Appearance48
        Me.lblTokiEkikinSannyuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiEkikinSannyuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiEkikinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiEkikinSannyuGaku1.JustifyFull = True
        Me.lblTokiEkikinSannyuGaku1.Location = New System.Drawing.Point(475, 364)
        Me.lblTokiEkikinSannyuGaku1.Name = "lblTokiEkikinSannyuGaku1"
        Me.lblTokiEkikinSannyuGaku1.Size = New System.Drawing.Size(175, 18)
        Me.lblTokiEkikinSannyuGaku1.TabIndex = 0
        Me.lblTokiEkikinSannyuGaku1.Text = "当期中において益金の額"
        '
        'lblZenkiEkikinSannyuGaku3
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblZenkiEkikinSannyuGaku3.Appearance = Appearance49
        Me.lblZenkiEkikinSannyuGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiEkikinSannyuGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiEkikinSannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiEkikinSannyuGaku3.JustifyFull = True
        Me.lblZenkiEkikinSannyuGaku3.Location = New System.Drawing.Point(475, 340)
        Me.lblZenkiEkikinSannyuGaku3.Name = "lblZenkiEkikinSannyuGaku3"
        Me.lblZenkiEkikinSannyuGaku3.Size = New System.Drawing.Size(175, 18)
        Me.lblZenkiEkikinSannyuGaku3.TabIndex = 0
        Me.lblZenkiEkikinSannyuGaku3.Text = "算入された金額"
        '
        'lblZenkiEkikinSannyuGaku2
        '
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblZenkiEkikinSannyuGaku2.Appearance = Appearance50
        Me.lblZenkiEkikinSannyuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiEkikinSannyuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiEkikinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiEkikinSannyuGaku2.JustifyFull = True
        Me.lblZenkiEkikinSannyuGaku2.Location = New System.Drawing.Point(475, 322)
        Me.lblZenkiEkikinSannyuGaku2.Name = "lblZenkiEkikinSannyuGaku2"
        Me.lblZenkiEkikinSannyuGaku2.Size = New System.Drawing.Size(175, 18)
        Me.lblZenkiEkikinSannyuGaku2.TabIndex = 0
        Me.lblZenkiEkikinSannyuGaku2.Text = "までに益金の額に"
        '
        'lblZenkiEkikinSannyuGaku1
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblZenkiEkikinSannyuGaku1.Appearance = Appearance51
        Me.lblZenkiEkikinSannyuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiEkikinSannyuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiEkikinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiEkikinSannyuGaku1.JustifyFull = True
        Me.lblZenkiEkikinSannyuGaku1.Location = New System.Drawing.Point(475, 304)
        Me.lblZenkiEkikinSannyuGaku1.Name = "lblZenkiEkikinSannyuGaku1"
        Me.lblZenkiEkikinSannyuGaku1.Size = New System.Drawing.Size(175, 18)
        Me.lblZenkiEkikinSannyuGaku1.TabIndex = 0
        Me.lblZenkiEkikinSannyuGaku1.Text = "同上のうち前期末"
        '
        'lblSashihikiKimatsuGenzaiGaku2
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblSashihikiKimatsuGenzaiGaku2.Appearance = Appearance52
        Me.lblSashihikiKimatsuGenzaiGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiKimatsuGenzaiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKimatsuGenzaiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKimatsuGenzaiGaku2.Location = New System.Drawing.Point(447, 271)
    End Sub

End Class
