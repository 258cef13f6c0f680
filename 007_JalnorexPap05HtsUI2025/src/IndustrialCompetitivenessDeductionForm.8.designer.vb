Option Strict Off

Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoFrom3
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Day = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.DefaultValue = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Era = "令和"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.EraNumber = 5
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.EraRangeDate = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.EraSetting = True
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Location = New System.Drawing.Point(262, 64)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Month = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Name = "txtFukkoSangyoKikaiShutokuJigyonendoFrom3"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Size = New System.Drawing.Size(114, 23)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.TabIndex = 71
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Value = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom3.Year = 0
        '
        'lblFukkoSangyoKikaiShutokuHakei3
        '
        appearance93.TextHAlignAsString = "Center"
        appearance93.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutokuHakei3.Appearance = appearance93
        Me.lblFukkoSangyoKikaiShutokuHakei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuHakei3.Location = New System.Drawing.Point(384, 70)
        Me.lblFukkoSangyoKikaiShutokuHakei3.Name = "lblFukkoSangyoKikaiShutokuHakei3"
        Me.lblFukkoSangyoKikaiShutokuHakei3.Size = New System.Drawing.Size(12, 12)
        Me.lblFukkoSangyoKikaiShutokuHakei3.TabIndex = 0
        Me.lblFukkoSangyoKikaiShutokuHakei3.Text = "～"
        '
        'txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2
        '
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Location = New System.Drawing.Point(551, 34)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Name = "txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2"
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), (New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}))
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonActions.UpDown, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.TabIndex = 69
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku2.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuChokaKoseigaku2
        '
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Location = New System.Drawing.Point(691, 34)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Name = "txtFukkoSangyoKikaiShutokuChokaKoseigaku2"
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), (New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonActions.UpDown, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.TabIndex = 70
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku2.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoTo2
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.ButtonWidth = 10
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Day = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.DefaultValue = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Era = "令和"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.EraNumber = 5
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.EraSetting = True
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Location = New System.Drawing.Point(404, 34)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Month = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Name = "txtFukkoSangyoKikaiShutokuJigyonendoTo2"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Size = New System.Drawing.Size(114, 23)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.TabIndex = 68
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Value = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo2.Year = 0
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoFrom2
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.ButtonWidth = 10
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Day = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.DefaultValue = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Era = "令和"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.EraNumber = 5
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.EraRangeDate = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.EraSetting = True
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Location = New System.Drawing.Point(262, 34)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Month = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Name = "txtFukkoSangyoKikaiShutokuJigyonendoFrom2"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Size = New System.Drawing.Size(114, 23)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.TabIndex = 67
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Value = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom2.Year = 0
        '
        'lblFukkoSangyoKikaiShutokuHakei2
        '
        appearance94.TextHAlignAsString = "Center"
        appearance94.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutokuHakei2.Appearance = appearance94
        Me.lblFukkoSangyoKikaiShutokuHakei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuHakei2.Location = New System.Drawing.Point(384, 40)
        Me.lblFukkoSangyoKikaiShutokuHakei2.Name = "lblFukkoSangyoKikaiShutokuHakei2"
        Me.lblFukkoSangyoKikaiShutokuHakei2.Size = New System.Drawing.Size(12, 12)
        Me.lblFukkoSangyoKikaiShutokuHakei2.TabIndex = 0
        Me.lblFukkoSangyoKikaiShutokuHakei2.Text = "～"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.horizontal
        Me.JalnorexLine114.Location = New System.Drawing.Point(255, 120)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine114.TabIndex = 0
        Me.JalnorexLine114.TabStop = False
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.horizontal
        Me.JalnorexLine113.Location = New System.Drawing.Point(255, 90)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine113.TabIndex = 0
        Me.JalnorexLine113.TabStop = False
        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.horizontal
        Me.JalnorexLine112.Location = New System.Drawing.Point(255, 60)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine112.TabIndex = 0
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.horizontal
        Me.JalnorexLine110.Location = New System.Drawing.Point(255, 30)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine110.TabIndex = 0
        Me.JalnorexLine110.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine123.Location = New System.Drawing.Point(546, -1)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(1, 171)
        Me.JalnorexLine123.TabIndex = 0
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine122.Location = New System.Drawing.Point(523, 0)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(1, 171)
        Me.JalnorexLine122.TabIndex = 0
        Me.JalnorexLine122.TabStop = False
        '
        'txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1
        '
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Location = New System.Drawing.Point(551, 4)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Name = "txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1"
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), (New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}))
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonActions.UpDown, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.TabIndex = 65
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFukkoSangyoKikaiShutokuTokiKojoKanogaku1.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuChokaKoseigaku1
        '
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Location = New System.Drawing.Point(691, 4)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Name = "txtFukkoSangyoKikaiShutokuChokaKoseigaku1"
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection((New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}), (New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinButtonActions.UpDown, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.TabIndex = 66
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigaku1.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoTo1
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.ButtonWidth = 10
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Day = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.DefaultValue = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Era = "令和"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.EraNumber = 5
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.EraSetting = True
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Location = New System.Drawing.Point(404, 4)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Month = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Name = "txtFukkoSangyoKikaiShutokuJigyonendoTo1"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Size = New System.Drawing.Size(114, 23)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.TabIndex = 64
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Value = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoTo1.Year = 0
        '
        'lblFukkoSangyoKikaiShutokuHakei1
        '
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutokuHakei1.Appearance = appearance47
        Me.lblFukkoSangyoKikaiShutokuHakei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuHakei1.Location = New System.Drawing.Point(384, 10)
        Me.lblFukkoSangyoKikaiShutokuHakei1.Name = "lblFukkoSangyoKikaiShutokuHakei1"
        Me.lblFukkoSangyoKikaiShutokuHakei1.Size = New System.Drawing.Size(12, 12)
        Me.lblFukkoSangyoKikaiShutokuHakei1.TabIndex = 0
        Me.lblFukkoSangyoKikaiShutokuHakei1.Text = "～"
        '
        'txtFukkoSangyoKikaiShutokuJigyonendoFrom1
        '
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.ButtonWidth = 10
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Day = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.DefaultValue = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Era = "令和"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.EraNumber = 5
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.EraRangeDate = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.EraSetting = True
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Location = New System.Drawing.Point(262, 4)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Month = 0
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Name = "txtFukkoSangyoKikaiShutokuJigyonendoFrom1"
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Size = New System.Drawing.Size(114, 23)
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.TabIndex = 63
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Value = New Date(CType(0, Long))
        Me.txtFukkoSangyoKikaiShutokuJigyonendoFrom1.Year = 0
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine121.Location = New System.Drawing.Point(255, 0)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(1, 171)
        Me.JalnorexLine121.TabIndex = 0
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine119.LineWidth = 2
        Me.JalnorexLine119.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(2, 170)
        Me.JalnorexLine119.TabIndex = 0
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.vertical
        Me.JalnorexLine118.LineWidth = 2
        Me.JalnorexLine118.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(2, 170)
        Me.JalnorexLine118.TabIndex = 0
        Me.JalnorexLine118.TabStop = False
        '
        'JalnorexLine109
        '
        Me.JalnorexLine109.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.horizontal
        Me.JalnorexLine109.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine109.TabIndex = 0
        Me.JalnorexLine109.TabStop = False
        '
        'pnlSangyoKyosoryokuTokutei
        '
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiNo5)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiNo4)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiNo3)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiNo2)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiNo1)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokutei3)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokutei2)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine24)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokutei1)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiGokei2)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiGokei1)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku4)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku4)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiHakei4)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku3)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku3)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiJigyonendoTo3)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom3)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiHakei3)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku2)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku2)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiJigyonendoTo2)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom2)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiHakei2)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine35)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine36)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine37)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine38)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine39)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine40)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.lblSangyoKyosoryokuTokuteiHakei1)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine42)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine45)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine46)
        Me.pnlSangyoKyosoryokuTokutei.Controls.Add(Me.JalnorexLine47)
        Me.pnlSangyoKyosoryokuTokutei.Location = New System.Drawing.Point(0, 901)
        Me.pnlSangyoKyosoryokuTokutei.Name = "pnlSangyoKyosoryokuTokutei"
        Me.pnlSangyoKyosoryokuTokutei.Size = New System.Drawing.Size(824, 170)
        Me.pnlSangyoKyosoryokuTokutei.TabIndex = 37
        '
        'txtSangyoKyosoryokuTokuteiJigyonendoTo4
        '
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.ButtonWidth = 10
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Day = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Era = "令和"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.EraNumber = 5
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.EraSetting = True
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Location = New System.Drawing.Point(404, 94)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Month = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Name = "txtSangyoKyosoryokuTokuteiJigyonendoTo4"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.TabIndex = 60
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo4.Year = 0
        '
        'txtSangyoKyosoryokuTokuteiJigyonendoFrom4
        '
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.ButtonWidth = 10
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Day = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Era = "令和"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.EraNumber = 5
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.EraSetting = True
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Location = New System.Drawing.Point(262, 94)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Month = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Name = "txtSangyoKyosoryokuTokuteiJigyonendoFrom4"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.TabIndex = 59
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom4.Year = 0
        '
        'lblSangyoKyosoryokuTokuteiNo5
        '
        Me.lblSangyoKyosoryokuTokuteiNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiNo5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiNo5.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiNo5.Location = New System.Drawing.Point(528, 135)
        Me.lblSangyoKyosoryokuTokuteiNo5.Name = "lblSangyoKyosoryokuTokuteiNo5"
        Me.lblSangyoKyosoryokuTokuteiNo5.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiNo5.TabIndex = 2312
        Me.lblSangyoKyosoryokuTokuteiNo5.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiNo5.Text = "26"
        Me.lblSangyoKyosoryokuTokuteiNo5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuTokuteiNo4
        '
        Me.lblSangyoKyosoryokuTokuteiNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiNo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiNo4.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiNo4.Location = New System.Drawing.Point(528, 98)
        Me.lblSangyoKyosoryokuTokuteiNo4.Name = "lblSangyoKyosoryokuTokuteiNo4"
        Me.lblSangyoKyosoryokuTokuteiNo4.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiNo4.TabIndex = 2311
        Me.lblSangyoKyosoryokuTokuteiNo4.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiNo4.Text = "25"
        Me.lblSangyoKyosoryokuTokuteiNo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuTokuteiNo3
        '
        Me.lblSangyoKyosoryokuTokuteiNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiNo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiNo3.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiNo3.Location = New System.Drawing.Point(528, 68)
        Me.lblSangyoKyosoryokuTokuteiNo3.Name = "lblSangyoKyosoryokuTokuteiNo3"
        Me.lblSangyoKyosoryokuTokuteiNo3.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiNo3.TabIndex = 2310
        Me.lblSangyoKyosoryokuTokuteiNo3.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiNo3.Text = "24"
        Me.lblSangyoKyosoryokuTokuteiNo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuTokuteiNo2
        '
        Me.lblSangyoKyosoryokuTokuteiNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiNo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiNo2.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiNo2.Location = New System.Drawing.Point(528, 38)
        Me.lblSangyoKyosoryokuTokuteiNo2.Name = "lblSangyoKyosoryokuTokuteiNo2"
        Me.lblSangyoKyosoryokuTokuteiNo2.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiNo2.TabIndex = 2309
        Me.lblSangyoKyosoryokuTokuteiNo2.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiNo2.Text = "23"
        Me.lblSangyoKyosoryokuTokuteiNo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuTokuteiNo1
        '
        Me.lblSangyoKyosoryokuTokuteiNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiNo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiNo1.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiNo1.Location = New System.Drawing.Point(528, 8)
        Me.lblSangyoKyosoryokuTokuteiNo1.Name = "lblSangyoKyosoryokuTokuteiNo1"
        Me.lblSangyoKyosoryokuTokuteiNo1.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiNo1.TabIndex = 2308
        Me.lblSangyoKyosoryokuTokuteiNo1.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiNo1.Text = "22"
        Me.lblSangyoKyosoryokuTokuteiNo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuTokutei3
        '
        appearance48.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokutei3.Appearance = appearance48
    End Sub

End Class
