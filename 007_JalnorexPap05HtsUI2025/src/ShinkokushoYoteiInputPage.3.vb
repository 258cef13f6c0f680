Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Shares
Imports Jalnorex.Pap05.Framework.UI.Utilities
Imports Jalnorex.Pap05.Framework.Library.Utilities
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.UI2025.Utilities
Imports Jalnorex.Pap05.Hts.Common2025


Partial Public Class frmHtsY20x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

#Region "デザイナー"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        txtKintoWarigakuCalc.Value = Nothing
        '
        'JalnorexLine27
        '
        JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.ReverseDiagonal
        Me.JalnorexLine27.Location = New System.Drawing.Point(600, 214)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(144, 42)
        Me.JalnorexLine27.TabIndex = 2483
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine10
        '
        JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(744, 212)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 44)
        Me.JalnorexLine10.TabIndex = 2481
        Me.JalnorexLine10.TabStop = False
        '
        'txtJimushoTsukisu
        '
        Me.txtJimushoTsukisu.BackColor = System.Drawing.Color.White
        Me.txtJimushoTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJimushoTsukisu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJimushoTsukisu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJimushoTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtJimushoTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtJimushoTsukisu.Location = New System.Drawing.Point(748, 224)
        Me.txtJimushoTsukisu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJimushoTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoTsukisu.Name = "txtJimushoTsukisu"
        Me.txtJimushoTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoTsukisu.Size = New System.Drawing.Size(32, 20)
        Me.txtJimushoTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoTsukisu.TabIndex = 23
        Me.txtJimushoTsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJimushoTsukisu.Value = Nothing
        '
        'lblNin2
        '
        Me.lblNin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNin2.Location = New System.Drawing.Point(666, 703)
        Me.lblNin2.Name = "lblNin2"
        Me.lblNin2.Size = New System.Drawing.Size(16, 11)
        Me.lblNin2.TabIndex = 2208
        Me.lblNin2.Text = "人"
        '
        'lblNo16
        '
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.Location = New System.Drawing.Point(206, 976)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(24, 16)
        Me.lblNo16.TabIndex = 2207
        Me.lblNo16.Text = "⑲"
        '
        'lblNo15
        '
        Me.lblNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.Location = New System.Drawing.Point(206, 936)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.Size = New System.Drawing.Size(24, 16)
        Me.lblNo15.TabIndex = 2206
        Me.lblNo15.Text = "⑱"
        '
        'lblNo14
        '
        Me.lblNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(206, 897)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(24, 16)
        Me.lblNo14.TabIndex = 2205
        Me.lblNo14.Text = "⑰"
        '
        'lblNo13
        '
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(206, 859)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(24, 16)
        Me.lblNo13.TabIndex = 2204
        Me.lblNo13.Text = "⑯"
        '
        'lblNo12
        '
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(206, 823)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(24, 16)
        Me.lblNo12.TabIndex = 2203
        Me.lblNo12.Text = "⑮"
        '
        'lblNo10
        '
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(206, 642)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(24, 16)
        Me.lblNo10.TabIndex = 2201
        Me.lblNo10.Text = "⑩"
        '
        'lblNo9
        '
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(206, 577)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(24, 16)
        Me.lblNo9.TabIndex = 2200
        Me.lblNo9.Text = "⑨"
        '
        'lblSashihikiHojinzei
        '
        Me.lblSashihikiHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojinzei.Location = New System.Drawing.Point(4, 976)
        Me.lblSashihikiHojinzei.Name = "lblSashihikiHojinzei"
        Me.lblSashihikiHojinzei.Size = New System.Drawing.Size(180, 14)
        Me.lblSashihikiHojinzei.TabIndex = 2199
        Me.lblSashihikiHojinzei.Text = "差引法人税割額 ⑰－⑫－⑱"
        '
        'lblShitoHitokuKinWarigaku2
        '
        Me.lblShitoHitokuKinWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitoHitokuKinWarigaku2.Location = New System.Drawing.Point(4, 946)
        Me.lblShitoHitokuKinWarigaku2.Name = "lblShitoHitokuKinWarigaku2"
        Me.lblShitoHitokuKinWarigaku2.Size = New System.Drawing.Size(173, 14)
        Me.lblShitoHitokuKinWarigaku2.TabIndex = 2198
        Me.lblShitoHitokuKinWarigaku2.Text = "係る法人税割額"
        '
        'lblShitoHitokuKinWarigaku1
        '
        Me.lblShitoHitokuKinWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitoHitokuKinWarigaku1.Location = New System.Drawing.Point(4, 929)
        Me.lblShitoHitokuKinWarigaku1.Name = "lblShitoHitokuKinWarigaku1"
        Me.lblShitoHitokuKinWarigaku1.Size = New System.Drawing.Size(197, 14)
        Me.lblShitoHitokuKinWarigaku1.TabIndex = 2197
        Me.lblShitoHitokuKinWarigaku1.Text = "⑰のうち特別控除取戻税額等に"
        '
        'lblNofuHojinzeiWarigaku14
        '
        Me.lblNofuHojinzeiWarigaku14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuHojinzeiWarigaku14.Location = New System.Drawing.Point(4, 894)
        Me.lblNofuHojinzeiWarigaku14.Name = "lblNofuHojinzeiWarigaku14"
        Me.lblNofuHojinzeiWarigaku14.Size = New System.Drawing.Size(197, 24)
        Me.lblNofuHojinzeiWarigaku14.TabIndex = 2196
        Me.lblNofuHojinzeiWarigaku14.Text = "納付すべき法人税割額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑩－⑪＋⑫－⑬－⑭－⑮－⑯"
        '
        'lblSozeiJoyakuKojo2
        '
        Me.lblSozeiJoyakuKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiJoyakuKojo2.Location = New System.Drawing.Point(4, 870)
        Me.lblSozeiJoyakuKojo2.Name = "lblSozeiJoyakuKojo2"
        Me.lblSozeiJoyakuKojo2.Size = New System.Drawing.Size(30, 12)
        Me.lblSozeiJoyakuKojo2.TabIndex = 2195
        Me.lblSozeiJoyakuKojo2.Text = "除額"
        '
        'lblSozeiJoyakuKojo1
        '
        Me.lblSozeiJoyakuKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiJoyakuKojo1.Location = New System.Drawing.Point(3, 855)
        Me.lblSozeiJoyakuKojo1.Name = "lblSozeiJoyakuKojo1"
        Me.lblSozeiJoyakuKojo1.Size = New System.Drawing.Size(197, 12)
        Me.lblSozeiJoyakuKojo1.TabIndex = 2194
        Me.lblSozeiJoyakuKojo1.Text = "租税条約の実施に係る法人税割額の控"
        '
        'lblKasoKeiriKojo
        '
        Me.lblKasoKeiriKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriKojo.Location = New System.Drawing.Point(3, 825)
        Me.lblKasoKeiriKojo.Name = "lblKasoKeiriKojo"
        Me.lblKasoKeiriKojo.Size = New System.Drawing.Size(197, 16)
        Me.lblKasoKeiriKojo.TabIndex = 2193
        Me.lblKasoKeiriKojo.Text = "仮装経理に基づく法人税割額の控除額"
        '
        'lblGaikokuHojinKojo
        '
        Me.lblGaikokuHojinKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinKojo.Location = New System.Drawing.Point(4, 788)
        Me.lblGaikokuHojinKojo.Name = "lblGaikokuHojinKojo"
        Me.lblGaikokuHojinKojo.Size = New System.Drawing.Size(184, 16)
        Me.lblGaikokuHojinKojo.TabIndex = 2192
        Me.lblGaikokuHojinKojo.Text = "外国の法人税等の額の控除額"
        '
        'lblHojinzeiWarigaku
        '
        Me.lblHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiWarigaku.Location = New System.Drawing.Point(3, 642)
        Me.lblHojinzeiWarigaku.Name = "lblHojinzeiWarigaku"
        Me.lblHojinzeiWarigaku.Size = New System.Drawing.Size(86, 16)
        Me.lblHojinzeiWarigaku.TabIndex = 2191
        Me.lblHojinzeiWarigaku.Text = "法人税割額"
        '
        'lblShitoHitokuKin
        '
        Me.lblShitoHitokuKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitoHitokuKin.JustifyFull = True
        Me.lblShitoHitokuKin.Location = New System.Drawing.Point(3, 567)
        Me.lblShitoHitokuKin.Name = "lblShitoHitokuKin"
        Me.lblShitoHitokuKin.Size = New System.Drawing.Size(197, 20)
        Me.lblShitoHitokuKin.TabIndex = 2188
        Me.lblShitoHitokuKin.Text = "（特別控除取戻税額等）"
        '
        'txtSashihikiHojinzei
        '
        Me.txtSashihikiHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiHojinzei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiHojinzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiHojinzei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSashihikiHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtSashihikiHojinzei.Location = New System.Drawing.Point(236, 974)
        Me.txtSashihikiHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiHojinzei.Name = "txtSashihikiHojinzei"
        Me.txtSashihikiHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiHojinzei.Size = New System.Drawing.Size(128, 21)
        Me.txtSashihikiHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinzei.TabIndex = 41
        Me.txtSashihikiHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiHojinzei.Value = Nothing
        '
        'txtShitoHitokuKinWarigaku
        '
        Me.txtShitoHitokuKinWarigaku.BackColor = System.Drawing.Color.White
        Me.txtShitoHitokuKinWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShitoHitokuKinWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShitoHitokuKinWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShitoHitokuKinWarigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShitoHitokuKinWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuKinWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuKinWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitoHitokuKinWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuKinWarigaku.Location = New System.Drawing.Point(236, 933)
        Me.txtShitoHitokuKinWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShitoHitokuKinWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShitoHitokuKinWarigaku.Name = "txtShitoHitokuKinWarigaku"
        Me.txtShitoHitokuKinWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShitoHitokuKinWarigaku.Size = New System.Drawing.Size(128, 21)
        Me.txtShitoHitokuKinWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuKinWarigaku.TabIndex = 40
        Me.txtShitoHitokuKinWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShitoHitokuKinWarigaku.Value = Nothing
        '
        'txtSozeiJoyakuKojo
        '
        Me.txtSozeiJoyakuKojo.BackColor = System.Drawing.Color.White
        Me.txtSozeiJoyakuKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeiJoyakuKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSozeiJoyakuKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSozeiJoyakuKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSozeiJoyakuKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiJoyakuKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiJoyakuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeiJoyakuKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiJoyakuKojo.Location = New System.Drawing.Point(236, 857)
        Me.txtSozeiJoyakuKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSozeiJoyakuKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSozeiJoyakuKojo.Name = "txtSozeiJoyakuKojo"
        Me.txtSozeiJoyakuKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSozeiJoyakuKojo.Size = New System.Drawing.Size(128, 21)
        Me.txtSozeiJoyakuKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiJoyakuKojo.TabIndex = 38
        Me.txtSozeiJoyakuKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSozeiJoyakuKojo.Value = Nothing
        '
        'txtKasoKeiriKojo
        '
        Me.txtKasoKeiriKojo.BackColor = System.Drawing.Color.White
        Me.txtKasoKeiriKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoKeiriKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKasoKeiriKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasoKeiriKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasoKeiriKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojo.Location = New System.Drawing.Point(236, 820)
        Me.txtKasoKeiriKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriKojo.Name = "txtKasoKeiriKojo"
        Me.txtKasoKeiriKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasoKeiriKojo.Size = New System.Drawing.Size(128, 21)
        Me.txtKasoKeiriKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojo.TabIndex = 37
        Me.txtKasoKeiriKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKasoKeiriKojo.Value = Nothing
        '
        'txtGaikokuHojinKojo
        '
        Me.txtGaikokuHojinKojo.BackColor = System.Drawing.Color.White
        Me.txtGaikokuHojinKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGaikokuHojinKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtGaikokuHojinKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGaikokuHojinKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGaikokuHojinKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGaikokuHojinKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikokuHojinKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGaikokuHojinKojo.Location = New System.Drawing.Point(236, 784)
        Me.txtGaikokuHojinKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGaikokuHojinKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGaikokuHojinKojo.Name = "txtGaikokuHojinKojo"
        Me.txtGaikokuHojinKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGaikokuHojinKojo.Size = New System.Drawing.Size(128, 21)
        Me.txtGaikokuHojinKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinKojo.TabIndex = 36
        Me.txtGaikokuHojinKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtGaikokuHojinKojo.Value = Nothing
        '
        'txtHojinzeiWarigaku
        '
        Me.txtHojinzeiWarigaku.BackColor = System.Drawing.Color.White
        Me.txtHojinzeiWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinzeiWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiWarigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinzeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinzeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinzeiWarigaku.Location = New System.Drawing.Point(236, 639)
        Me.txtHojinzeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku.Name = "txtHojinzeiWarigaku"
        Me.txtHojinzeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzeiWarigaku.Size = New System.Drawing.Size(128, 21)
        Me.txtHojinzeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku.TabIndex = 33
        Me.txtHojinzeiWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHojinzeiWarigaku.Value = Nothing
        '
        'txtCalcHojinzei
        '
        Me.txtCalcHojinzei.BackColor = System.Drawing.Color.White
        Me.txtCalcHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCalcHojinzei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtCalcHojinzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCalcHojinzei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtCalcHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtCalcHojinzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtCalcHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCalcHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtCalcHojinzei.Location = New System.Drawing.Point(236, 589)
        Me.txtCalcHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtCalcHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtCalcHojinzei.Name = "txtCalcHojinzei"
        Me.txtCalcHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtCalcHojinzei.Size = New System.Drawing.Size(128, 21)
        Me.txtCalcHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtCalcHojinzei.TabIndex = 32
        Me.txtCalcHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtCalcHojinzei.Value = Nothing
        '
        'txtShiteiKintoWarigaku9
        '
        Me.txtShiteiKintoWarigaku9.BackColor = System.Drawing.Color.White
        Me.txtShiteiKintoWarigaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKintoWarigaku9.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShiteiKintoWarigaku9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKintoWarigaku9.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKintoWarigaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKintoWarigaku9.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku9.Location = New System.Drawing.Point(714, 973)
        Me.txtShiteiKintoWarigaku9.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtShiteiKintoWarigaku9.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtShiteiKintoWarigaku9.Name = "txtShiteiKintoWarigaku9"
        Me.txtShiteiKintoWarigaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiteiKintoWarigaku9.Size = New System.Drawing.Size(88, 21)
        Me.txtShiteiKintoWarigaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku9.TabIndex = 86
        Me.txtShiteiKintoWarigaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShiteiKintoWarigaku9.Value = Nothing
        '
        'txtShiteiKintoWarigaku8
        '
        Me.txtShiteiKintoWarigaku8.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiteiKintoWarigaku8.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKintoWarigaku8.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShiteiKintoWarigaku8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKintoWarigaku8.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKintoWarigaku8.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiteiKintoWarigaku8.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku8.Location = New System.Drawing.Point(714, 940)
        Me.txtShiteiKintoWarigaku8.MaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txtShiteiKintoWarigaku8.MinValue = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.txtShiteiKintoWarigaku8.Name = "txtShiteiKintoWarigaku8"
        Me.txtShiteiKintoWarigaku8.ReadOnly = True
        Me.txtShiteiKintoWarigaku8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShiteiKintoWarigaku8.Size = New System.Drawing.Size(88, 21)
        Me.txtShiteiKintoWarigaku8.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiteiKintoWarigaku8.TabIndex = 81
        Me.txtShiteiKintoWarigaku8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShiteiKintoWarigaku8.Value = Nothing
        '
        'txtShiteiKintoWarigaku7
        '
        Me.txtShiteiKintoWarigaku7.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShiteiKintoWarigaku7.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiteiKintoWarigaku7.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShiteiKintoWarigaku7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiteiKintoWarigaku7.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiteiKintoWarigaku7.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###", "", "", "-", "", "", "")
        Me.txtShiteiKintoWarigaku7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)

    End Sub

#End Region


End Class
