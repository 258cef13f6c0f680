Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.Data

Partial Public Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

#Region "Methods"

#Region "初期化"
    '-------------------------------------------------------------------------------
    '	コントロール名初期化処理
    '-------------------------------------------------------------------------------
    ''' <summary>
    '''   <para>コントロール名初期化処理。</para>
    ''' </summary>
    ''' <remarks>
    '''   <para>コントロール名初期化処理を行います。</para>
    ''' </remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtForeignJigyoKimatsuJugyosha
        '
        Me.txtForeignJigyoKimatsuJugyosha.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtForeignJigyoKimatsuJugyosha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtForeignJigyoKimatsuJugyosha.ClearAction = GrapeCity.Win.Input.ClearAction.[Null]
        Me.txtForeignJigyoKimatsuJugyosha.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignJigyoKimatsuJugyosha.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJigyoKimatsuJugyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignJigyoKimatsuJugyosha.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignJigyoKimatsuJugyosha.Location = New System.Drawing.Point(677, 1151)
        Me.txtForeignJigyoKimatsuJugyosha.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtForeignJigyoKimatsuJugyosha.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignJigyoKimatsuJugyosha.Name = "txtForeignJigyoKimatsuJugyosha"
        Me.txtForeignJigyoKimatsuJugyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignJigyoKimatsuJugyosha.Size = New System.Drawing.Size(133, 21)
        Me.txtForeignJigyoKimatsuJugyosha.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJigyoKimatsuJugyosha.TabIndex = 7
        Me.txtForeignJigyoKimatsuJugyosha.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtForeignJigyoKimatsuJugyosha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtForeignJigyoKimatsuJugyosha.Value = Nothing
        '
        'txtForeignKojoTota
        '
        Me.txtForeignKojoTota.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignKojoTota.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtForeignKojoTota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtForeignKojoTota.ClearAction = GrapeCity.Win.Input.ClearAction.[Null]
        Me.txtForeignKojoTota.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignKojoTota.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKojoTota.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignKojoTota.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignKojoTota.Location = New System.Drawing.Point(290, 1309)
        Me.txtForeignKojoTota.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignKojoTota.MenuCenterEnabled = True
        Me.txtForeignKojoTota.MenuRightEnabled = True
        Me.txtForeignKojoTota.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignKojoTota.Name = "txtForeignKojoTota"
        Me.txtForeignKojoTota.ReadOnly = True
        Me.txtForeignKojoTota.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignKojoTota.Size = New System.Drawing.Size(130, 21)
        Me.txtForeignKojoTota.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKojoTota.TabIndex = 0
        Me.txtForeignKojoTota.TabStop = False
        Me.txtForeignKojoTota.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtForeignKojoTota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtForeignKojoTota.Value = Nothing
        '
        'txtForeignHikazeiJigyoKojoGaku
        '
        Me.txtForeignHikazeiJigyoKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignHikazeiJigyoKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtForeignHikazeiJigyoKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtForeignHikazeiJigyoKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Null]
        Me.txtForeignHikazeiJigyoKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignHikazeiJigyoKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignHikazeiJigyoKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignHikazeiJigyoKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignHikazeiJigyoKojoGaku.Location = New System.Drawing.Point(290, 1271)
        Me.txtForeignHikazeiJigyoKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignHikazeiJigyoKojoGaku.MenuCenterEnabled = True
        Me.txtForeignHikazeiJigyoKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignHikazeiJigyoKojoGaku.Name = "txtForeignHikazeiJigyoKojoGaku"
        Me.txtForeignHikazeiJigyoKojoGaku.ReadOnly = True
        Me.txtForeignHikazeiJigyoKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignHikazeiJigyoKojoGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtForeignHikazeiJigyoKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignHikazeiJigyoKojoGaku.TabIndex = 0
        Me.txtForeignHikazeiJigyoKojoGaku.TabStop = False
        Me.txtForeignHikazeiJigyoKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtForeignHikazeiJigyoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtForeignHikazeiJigyoKojoGaku.Value = Nothing
        '
        'txtForeignSashihikiGaku
        '
        Me.txtForeignSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignSashihikiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtForeignSashihikiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtForeignSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Null]
        Me.txtForeignSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignSashihikiGaku.Location = New System.Drawing.Point(290, 1231)
        Me.txtForeignSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignSashihikiGaku.Name = "txtForeignSashihikiGaku"
        Me.txtForeignSashihikiGaku.ReadOnly = True
        Me.txtForeignSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignSashihikiGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtForeignSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignSashihikiGaku.TabIndex = 0
        Me.txtForeignSashihikiGaku.TabStop = False
        Me.txtForeignSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtForeignSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtForeignSashihikiGaku.Value = Nothing
        '
        'txtForeignJigyoKojoGaku
        '
        Me.txtForeignJigyoKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignJigyoKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtForeignJigyoKojoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtForeignJigyoKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Null]
        Me.txtForeignJigyoKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignJigyoKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJigyoKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignJigyoKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignJigyoKojoGaku.Location = New System.Drawing.Point(290, 1191)
        Me.txtForeignJigyoKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignJigyoKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignJigyoKojoGaku.Name = "txtForeignJigyoKojoGaku"
        Me.txtForeignJigyoKojoGaku.ReadOnly = True
        Me.txtForeignJigyoKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignJigyoKojoGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtForeignJigyoKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJigyoKojoGaku.TabIndex = 0
        Me.txtForeignJigyoKojoGaku.TabStop = False
        Me.txtForeignJigyoKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtForeignJigyoKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtForeignJigyoKojoGaku.Value = Nothing
        '
        'txtForeignAmbunShihonkin
        '
        Me.txtForeignAmbunShihonkin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignAmbunShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtForeignAmbunShihonkin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtForeignAmbunShihonkin.ClearAction = GrapeCity.Win.Input.ClearAction.[Null]
        Me.txtForeignAmbunShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignAmbunShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignAmbunShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignAmbunShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtForeignAmbunShihonkin.Location = New System.Drawing.Point(290, 1151)
        Me.txtForeignAmbunShihonkin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignAmbunShihonkin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignAmbunShihonkin.Name = "txtForeignAmbunShihonkin"
        Me.txtForeignAmbunShihonkin.ReadOnly = True
        Me.txtForeignAmbunShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignAmbunShihonkin.Size = New System.Drawing.Size(130, 21)
        Me.txtForeignAmbunShihonkin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignAmbunShihonkin.TabIndex = 0
        Me.txtForeignAmbunShihonkin.TabStop = False
        Me.txtForeignAmbunShihonkin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtForeignAmbunShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtForeignAmbunShihonkin.Value = Nothing
        '
        'lblForeignKokunaiHikazeiJigyoKimatsuJugyosha
        '
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyosha.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyosha.Location = New System.Drawing.Point(427, 1261)
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyosha.Name = "lblForeignKokunaiHikazeiJigyoKimatsuJugyosha"
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyosha.Size = New System.Drawing.Size(227, 26)
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyosha.TabIndex = 461
        Me.lblForeignKokunaiHikazeiJigyoKimatsuJugyosha.Text = "国内における非課税事業又は収入金額課税事業に係る期末の従業者数"
        '
        'lblHikazeiOrSyunyuHoujin
        '
        appearance242.TextHAlignAsString = "Center"
        appearance242.TextVAlignAsString = "Middle"
        Me.lblHikazeiOrSyunyuHoujin.Appearance = appearance242
        Me.lblHikazeiOrSyunyuHoujin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiOrSyunyuHoujin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiOrSyunyuHoujin.Location = New System.Drawing.Point(428, 1228)
        Me.lblHikazeiOrSyunyuHoujin.Name = "lblHikazeiOrSyunyuHoujin"
        Me.lblHikazeiOrSyunyuHoujin.Size = New System.Drawing.Size(380, 16)
        Me.lblHikazeiOrSyunyuHoujin.TabIndex = 460
        Me.lblHikazeiOrSyunyuHoujin.Text = "非課税事業又は収入金額課税事業を併せて行う法人"
        '
        'lblForeignJigyoKimatsuJugyoshaTotal
        '
        Me.lblForeignJigyoKimatsuJugyoshaTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKimatsuJugyoshaTotal.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKimatsuJugyoshaTotal.Location = New System.Drawing.Point(427, 1189)
        Me.lblForeignJigyoKimatsuJugyoshaTotal.Name = "lblForeignJigyoKimatsuJugyoshaTotal"
        Me.lblForeignJigyoKimatsuJugyoshaTotal.Size = New System.Drawing.Size(217, 16)
        Me.lblForeignJigyoKimatsuJugyoshaTotal.TabIndex = 459
        Me.lblForeignJigyoKimatsuJugyoshaTotal.Text = "期末の総従業者数"
        '
        'lblForeignKokunaiJigyoKimatsuJugyosha
        '
        Me.lblForeignKokunaiJigyoKimatsuJugyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKokunaiJigyoKimatsuJugyosha.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKokunaiJigyoKimatsuJugyosha.Location = New System.Drawing.Point(427, 1301)
        Me.lblForeignKokunaiJigyoKimatsuJugyosha.Name = "lblForeignKokunaiJigyoKimatsuJugyosha"
        Me.lblForeignKokunaiJigyoKimatsuJugyosha.Size = New System.Drawing.Size(226, 24)
        Me.lblForeignKokunaiJigyoKimatsuJugyosha.TabIndex = 458
        Me.lblForeignKokunaiJigyoKimatsuJugyosha.Text = "国内における事務所又は事業所の期末の従業者数"
        '
        'lblForeignJigyoKimatsuJugyosha
        '
        Me.lblForeignJigyoKimatsuJugyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKimatsuJugyosha.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKimatsuJugyosha.Location = New System.Drawing.Point(427, 1141)
        Me.lblForeignJigyoKimatsuJugyosha.Name = "lblForeignJigyoKimatsuJugyosha"
        Me.lblForeignJigyoKimatsuJugyosha.Size = New System.Drawing.Size(228, 26)
        Me.lblForeignJigyoKimatsuJugyosha.TabIndex = 457
        Me.lblForeignJigyoKimatsuJugyosha.Text = "外国における事務所又は事業所の期末の従業者数"
        '
        'lblForeignSashihikiGaku
        '
        Me.lblForeignSashihikiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignSashihikiGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignSashihikiGaku.Location = New System.Drawing.Point(7, 1221)
        Me.lblForeignSashihikiGaku.Name = "lblForeignSashihikiGaku"
        Me.lblForeignSashihikiGaku.Size = New System.Drawing.Size(104, 16)
        Me.lblForeignSashihikiGaku.TabIndex = 456
        Me.lblForeignSashihikiGaku.Text = "差引"
        '
        'lblForeignKojoTota
        '
        Me.lblForeignKojoTota.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKojoTota.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKojoTota.Location = New System.Drawing.Point(7, 1301)
        Me.lblForeignKojoTota.Name = "lblForeignKojoTota"
        Me.lblForeignKojoTota.Size = New System.Drawing.Size(104, 16)
        Me.lblForeignKojoTota.TabIndex = 455
        Me.lblForeignKojoTota.Text = "控除額計"
        '
        'lblForeignHikazeiJigyoKojoGaku
        '
        appearance41.TextVAlignAsString = "Middle"
        Me.lblForeignHikazeiJigyoKojoGaku.Appearance = appearance41
        Me.lblForeignHikazeiJigyoKojoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignHikazeiJigyoKojoGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHikazeiJigyoKojoGaku.Location = New System.Drawing.Point(7, 1259)
        Me.lblForeignHikazeiJigyoKojoGaku.Name = "lblForeignHikazeiJigyoKojoGaku"
        Me.lblForeignHikazeiJigyoKojoGaku.Size = New System.Drawing.Size(264, 16)
        Me.lblForeignHikazeiJigyoKojoGaku.TabIndex = 454
        Me.lblForeignHikazeiJigyoKojoGaku.Text = "非課税事業又は収入金額課税事業に係る控除額"
        '
        'lblForeignJigyoKojoGaku
        '
        Me.lblForeignJigyoKojoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKojoGaku.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKojoGaku.Location = New System.Drawing.Point(7, 1181)
        Me.lblForeignJigyoKojoGaku.Name = "lblForeignJigyoKojoGaku"
        Me.lblForeignJigyoKojoGaku.Size = New System.Drawing.Size(168, 16)
        Me.lblForeignJigyoKojoGaku.TabIndex = 453
        Me.lblForeignJigyoKojoGaku.Text = "外国の事業に係る控除額"
        '
        'lblForeignAmbunShihonkin
        '
        Me.lblForeignAmbunShihonkin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignAmbunShihonkin.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignAmbunShihonkin.Location = New System.Drawing.Point(7, 1141)
        Me.lblForeignAmbunShihonkin.Name = "lblForeignAmbunShihonkin"
        Me.lblForeignAmbunShihonkin.Size = New System.Drawing.Size(168, 16)
        Me.lblForeignAmbunShihonkin.TabIndex = 452
        Me.lblForeignAmbunShihonkin.Text = "月数按分後の資本金等の額"
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSolid
        Me.JalnorexLine73.Location = New System.Drawing.Point(655, 1253)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine73.TabIndex = 451
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSolid
        Me.JalnorexLine72.Location = New System.Drawing.Point(675, 1253)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(1, 82)
        Me.JalnorexLine72.TabIndex = 450
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSolid
        Me.JalnorexLine71.Location = New System.Drawing.Point(655, 1133)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(1, 81)
        Me.JalnorexLine71.TabIndex = 449
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSolid
        Me.JalnorexLine70.Location = New System.Drawing.Point(675, 1133)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 81)
        Me.JalnorexLine70.TabIndex = 448
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine69.Location = New System.Drawing.Point(425, 1294)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine69.TabIndex = 447
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine68.Location = New System.Drawing.Point(425, 1253)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine68.TabIndex = 446
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine67.Location = New System.Drawing.Point(425, 1214)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine67.TabIndex = 445
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine58.Location = New System.Drawing.Point(425, 1173)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine58.TabIndex = 444
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine66.Location = New System.Drawing.Point(3, 1253)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine66.TabIndex = 443
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSolid
        Me.JalnorexLine63.Location = New System.Drawing.Point(288, 1133)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(1, 202)
        Me.JalnorexLine63.TabIndex = 440
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSolid
        Me.JalnorexLine60.Location = New System.Drawing.Point(425, 1132)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(1, 202)
        Me.JalnorexLine60.TabIndex = 437
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSolid
        Me.JalnorexLine59.Location = New System.Drawing.Point(421, 1133)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 202)
        Me.JalnorexLine59.TabIndex = 436
        Me.JalnorexLine59.TabStop = False
        '
        'lblGaiHoujinCalc
        '
        Me.lblGaiHoujinCalc.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblGaiHoujinCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaiHoujinCalc.Location = New System.Drawing.Point(8, 1113)
        Me.lblGaiHoujinCalc.Name = "lblGaiHoujinCalc"
        Me.lblGaiHoujinCalc.Size = New System.Drawing.Size(312, 15)
        Me.lblGaiHoujinCalc.TabIndex = 433
        Me.lblGaiHoujinCalc.Text = "３．外国法人の資本金等の額に関する計算"
        '
        'txtTokureiKojoRateBunshi
        '
        Me.txtTokureiKojoRateBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtTokureiKojoRateBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtTokureiKojoRateBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.[Null]
        Me.txtTokureiKojoRateBunshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtTokureiKojoRateBunshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiKojoRateBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokureiKojoRateBunshi.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtTokureiKojoRateBunshi.Location = New System.Drawing.Point(728, 770)
        Me.txtTokureiKojoRateBunshi.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtTokureiKojoRateBunshi.MinValue = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.txtTokureiKojoRateBunshi.Name = "txtTokureiKojoRateBunshi"
        Me.txtTokureiKojoRateBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokureiKojoRateBunshi.Size = New System.Drawing.Size(40, 16)
        Me.txtTokureiKojoRateBunshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiKojoRateBunshi.TabIndex = 11
        Me.txtTokureiKojoRateBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtTokureiKojoRateBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtTokureiKojoRateBunshi.Value = Nothing
        '
        'txtTokureiKojoRateBunbo
        '
        Me.txtTokureiKojoRateBunbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtTokureiKojoRateBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtTokureiKojoRateBunbo.ClearAction = GrapeCity.Win.Input.ClearAction.[Null]
        Me.txtTokureiKojoRateBunbo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtTokureiKojoRateBunbo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiKojoRateBunbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokureiKojoRateBunbo.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtTokureiKojoRateBunbo.Location = New System.Drawing.Point(728, 790)
        Me.txtTokureiKojoRateBunbo.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtTokureiKojoRateBunbo.MinValue = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.txtTokureiKojoRateBunbo.Name = "txtTokureiKojoRateBunbo"
        Me.txtTokureiKojoRateBunbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.FromText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokureiKojoRateBunbo.Size = New System.Drawing.Size(40, 16)
        Me.txtTokureiKojoRateBunbo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokureiKojoRateBunbo.TabIndex = 12
        Me.txtTokureiKojoRateBunbo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtTokureiKojoRateBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.txtTokureiKojoRateBunbo.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolid
        Me.JalnorexLine56.Location = New System.Drawing.Point(718, 787)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(56, 1)
        Me.JalnorexLine56.TabIndex = 430
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalSolid
        Me.JalnorexLine55.Location = New System.Drawing.Point(778, 768)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine55.TabIndex = 429
        Me.JalnorexLine55.TabStop = False
        '
        'lblNin2
        '
        Me.lblNin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNin2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNin2.Location = New System.Drawing.Point(791, 315)
        Me.lblNin2.Name = "lblNin2"
        Me.lblNin2.Size = New System.Drawing.Size(16, 12)
        Me.lblNin2.TabIndex = 424
        Me.lblNin2.Text = "人"
        '
        'lblEn1
        '
        Me.lblEn1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(405, 69)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(16, 12)
        Me.lblEn1.TabIndex = 423
        Me.lblEn1.Text = "円"
        '
        'lblEn2
        '
        Me.lblEn2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(405, 197)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(16, 12)
        Me.lblEn2.TabIndex = 422
        Me.lblEn2.Text = "円"
        '
        'lblEn3
        '
        Me.lblEn3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn3.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn3.Location = New System.Drawing.Point(405, 613)
        Me.lblEn3.Name = "lblEn3"
    End Sub

#End Region

#End Region

End Class
