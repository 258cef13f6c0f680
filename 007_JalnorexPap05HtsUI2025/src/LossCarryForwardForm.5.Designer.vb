Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.ServiceGateway
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Gsk.UI
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.Flip

Partial Public Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.txtBefore3YearsKashidaoreSonshitsuI.Value = Nothing

        '----------------------------------------------------------------------------------------------------
        '貸倒れによる損失の額特定別表十一(一)
        '----------------------------------------------------------------------------------------------------
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.SetNumProperty(header:=Nothing, parsen:=0, intlen:=12, plusOnly:=False)
        Dim lblBefore3YearsKimatsuIkkatsuChoboNenwariAppearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblBefore3YearsKimatsuIkkatsuChoboNenwariAppearance21.TextHAlignAsString = "Center"
        lblBefore3YearsKimatsuIkkatsuChoboNenwariAppearance21.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuINo.Appearance = lblBefore3YearsKimatsuIkkatsuChoboNenwariAppearance21
        Me.lblBefore3YearsKashidaoreSonshitsuINo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuINo.Location = New System.Drawing.Point(665, 172)
        Me.lblBefore3YearsKashidaoreSonshitsuINo.Name = "lblBefore3YearsKashidaoreSonshitsuINo"
        Me.lblBefore3YearsKashidaoreSonshitsuINo.Size = New System.Drawing.Size(18, 84)
        Me.lblBefore3YearsKashidaoreSonshitsuINo.TabIndex = 65
        Me.lblBefore3YearsKashidaoreSonshitsuINo.Text = "10"

        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(465, 341)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(358, 1)
        Me.JalnorexLine11.TabIndex = 713
        Me.JalnorexLine11.TabStop = False
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.SetNumPropertyWide()
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Location = New System.Drawing.Point(685, 117)
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Name = "txtBefore3YearsKimatsuIkkatsuChoboNenwari"
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.ReadOnly = True
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Size = New System.Drawing.Size(137, 21)
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.TabIndex = 11
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.TabStop = False
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari.Value = Nothing
        Dim lblBefore3YearsKimatsuIkkatsuChoboTotalNoAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblBefore3YearsKimatsuIkkatsuChoboTotalNoAppearance3.TextHAlignAsString = "Center"
        lblBefore3YearsKimatsuIkkatsuChoboTotalNoAppearance3.TextVAlignAsString = "Middle"
        Me.lblEn4.Appearance = lblBefore3YearsKimatsuIkkatsuChoboTotalNoAppearance3
        Me.lblEn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4.Location = New System.Drawing.Point(804, 4)
        Me.lblEn4.Name = "lblEn4"
        Me.lblEn4.Size = New System.Drawing.Size(18, 18)
        Me.lblEn4.TabIndex = 711
        Me.lblEn4.Text = "円"

        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(457, 118)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(184, 1)
        Me.JalnorexLine10.TabIndex = 48
        Me.JalnorexLine10.TabStop = False
        Dim lblBefore3YearjissekiAppearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblBefore3YearjissekiAppearance7.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.Appearance = lblBefore3YearjissekiAppearance7
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.JustifyPaddingRight = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.Location = New System.Drawing.Point(476, 137)
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.Name = "lblBefore3YearsKimatsuIkkatsuChoboNenwari3"
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.Size = New System.Drawing.Size(147, 12)
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.TabIndex = 61
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari3.Text = "事業年度の数"
        Dim lblBefore3YearsJigyoNendoNoAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblBefore3YearsJigyoNendoNoAppearance.TextHAlignAsString = "Center"
        lblBefore3YearsJigyoNendoNoAppearance.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsJigyoNendoNo.Appearance = lblBefore3YearsJigyoNendoNoAppearance
        Me.lblBefore3YearsJigyoNendoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsJigyoNendoNo.Location = New System.Drawing.Point(665, 87)
        Me.lblBefore3YearsJigyoNendoNo.Name = "lblBefore3YearsJigyoNendoNo"
        Me.lblBefore3YearsJigyoNendoNo.Size = New System.Drawing.Size(18, 84)
        Me.lblBefore3YearsJigyoNendoNo.TabIndex = 62
        Me.lblBefore3YearsJigyoNendoNo.Text = "9"
        Dim lblKashidaoreKimatsuIkkatsuTotalAppearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblKashidaoreKimatsuIkkatsuTotalAppearance7.TextHAlignAsString = "Center"
        lblKashidaoreKimatsuIkkatsuTotalAppearance7.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.Appearance = lblKashidaoreKimatsuIkkatsuTotalAppearance7
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.JustifyPaddingRight = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.Location = New System.Drawing.Point(431, 41)
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.Name = "lblBefore3YearsKimatsuIkkatsuChoboTotal2"
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.Size = New System.Drawing.Size(205, 21)
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.TabIndex = 56
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal2.Text = "には当該事業年度)の(2)の合計額"

        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(683, 1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 679)
        Me.JalnorexLine6.TabIndex = 122
        Me.JalnorexLine6.TabStop = False
        Dim lblHozonInjiKbnAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblHozonInjiKbnAppearance.TextHAlignAsString = "Center"
        lblHozonInjiKbnAppearance.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.Appearance = lblHozonInjiKbnAppearance
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.JustifyFull = True
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.JustifyPaddingRight = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.Location = New System.Drawing.Point(434, 24)
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.Name = "lblBefore3YearsKimatsuIkkatsuChoboTotal1"
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.Size = New System.Drawing.Size(232, 21)
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.TabIndex = 55
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotal1.Text = "前3年内事業年度(設立事業年度である場合"
        Dim lblShiharaigengakuChoboNoAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblShiharaigengakuChoboNoAppearance.TextHAlignAsString = "Center"
        Me.lblKashidaoreJissekiRitsuKeisan.Appearance = lblShiharaigengakuChoboNoAppearance
        Me.lblKashidaoreJissekiRitsuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreJissekiRitsuKeisan.Location = New System.Drawing.Point(414, 45)
        Me.lblKashidaoreJissekiRitsuKeisan.Name = "lblKashidaoreJissekiRitsuKeisan"
        Me.lblKashidaoreJissekiRitsuKeisan.Size = New System.Drawing.Size(21, 524)
        Me.lblKashidaoreJissekiRitsuKeisan.TabIndex = 54
        Me.lblKashidaoreJissekiRitsuKeisan.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "貸" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "倒" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "実" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "績" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "率" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"

        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(413, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 679)
        Me.JalnorexLine4.TabIndex = 118
        Me.JalnorexLine4.TabStop = False

        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(823, 1)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 1545)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False

        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 1545)
        Me.JalnorexLine2.TabIndex = 115
        Me.JalnorexLine2.TabStop = False

        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine1.TabIndex = 114
        Me.JalnorexLine1.TabStop = False
        Dim lblKashidaoreJissekiRitsuShinseiAppearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblKashidaoreJissekiRitsuShinseiAppearance24.TextHAlignAsString = "Center"
        lblKashidaoreJissekiRitsuShinseiAppearance24.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo.Appearance = lblKashidaoreJissekiRitsuShinseiAppearance24
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo.Location = New System.Drawing.Point(665, 3)
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo.Name = "lblBefore3YearsKimatsuIkkatsuChoboTotalNo"
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo.Size = New System.Drawing.Size(18, 84)
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo.TabIndex = 58
        Me.lblBefore3YearsKimatsuIkkatsuChoboTotalNo.Text = "8"

        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(1, 680)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine33.TabIndex = 800
        Me.JalnorexLine33.TabStop = False

        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(22, 87)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 509)
        Me.JalnorexLine34.TabIndex = 803
        Me.JalnorexLine34.TabStop = False

        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(3, 821)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine38.TabIndex = 840
        Me.JalnorexLine38.TabStop = False
        Me.txtKimatsuIkkatsuTotalTo120331.SetNumPropertyWide()
        Me.txtKimatsuIkkatsuTotalTo120331.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuIkkatsuTotalTo120331.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKimatsuIkkatsuTotalTo120331.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuIkkatsuTotalTo120331.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuIkkatsuTotalTo120331.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuIkkatsuTotalTo120331.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuIkkatsuTotalTo120331.Location = New System.Drawing.Point(275, 1404)
        Me.txtKimatsuIkkatsuTotalTo120331.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKimatsuIkkatsuTotalTo120331.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKimatsuIkkatsuTotalTo120331.Name = "txtKimatsuIkkatsuTotalTo120331"
        Me.txtKimatsuIkkatsuTotalTo120331.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.Default, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuIkkatsuTotalTo120331.Size = New System.Drawing.Size(137, 21)
        Me.txtKimatsuIkkatsuTotalTo120331.Spin = New GrapeCity.Win.Input.Spin(0D, 1D, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuIkkatsuTotalTo120331.TabIndex = 20
        Me.txtKimatsuIkkatsuTotalTo120331.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKimatsuIkkatsuTotalTo120331.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKimatsuIkkatsuTotalTo120331.Value = Nothing
        Dim lblShiharaigengakuAppearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblShiharaigengakuAppearance18.TextHAlignAsString = "Center"
        lblShiharaigengakuAppearance18.TextVAlignAsString = "Bottom"
        Me.lblBefore3YearsKashidaoreSonshitsuI1.Appearance = lblShiharaigengakuAppearance18
        Me.lblBefore3YearsKashidaoreSonshitsuI1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuI1.JustifyFull = True
        Me.lblBefore3YearsKashidaoreSonshitsuI1.JustifyPaddingLeft = 3
        Me.lblBefore3YearsKashidaoreSonshitsuI1.JustifyPaddingRight = 3
        Me.lblBefore3YearsKashidaoreSonshitsuI1.Location = New System.Drawing.Point(465, 176)
        Me.lblBefore3YearsKashidaoreSonshitsuI1.Name = "lblBefore3YearsKashidaoreSonshitsuI1"
        Me.lblBefore3YearsKashidaoreSonshitsuI1.Size = New System.Drawing.Size(198, 36)
        Me.lblBefore3YearsKashidaoreSonshitsuI1.TabIndex = 63
        Me.lblBefore3YearsKashidaoreSonshitsuI1.Text = "売掛債権等の貸倒れによる損失の"
        Dim lblBefore3YearsKashidaoreSonshitsuIAppearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblBefore3YearsKashidaoreSonshitsuIAppearance11.TextVAlignAsString = "Top"
        Me.lblBefore3YearsKashidaoreSonshitsuI2.Appearance = lblBefore3YearsKashidaoreSonshitsuIAppearance11
        Me.lblBefore3YearsKashidaoreSonshitsuI2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuI2.JustifyPaddingLeft = 3
        Me.lblBefore3YearsKashidaoreSonshitsuI2.JustifyPaddingRight = 40
        Me.lblBefore3YearsKashidaoreSonshitsuI2.Location = New System.Drawing.Point(468, 215)
        Me.lblBefore3YearsKashidaoreSonshitsuI2.Name = "lblBefore3YearsKashidaoreSonshitsuI2"
        Me.lblBefore3YearsKashidaoreSonshitsuI2.Size = New System.Drawing.Size(193, 36)
        Me.lblBefore3YearsKashidaoreSonshitsuI2.TabIndex = 64
        Me.lblBefore3YearsKashidaoreSonshitsuI2.Text = "額の合計額"
        Dim lblKashidaoreKimatsuIkkatsuTotalNoAppearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblKashidaoreKimatsuIkkatsuTotalNoAppearance27.TextHAlignAsString = "Center"
        lblKashidaoreKimatsuIkkatsuTotalNoAppearance27.TextVAlignAsString = "Middle"
        Me.lblSaikenKojoTotalNo.Appearance = lblKashidaoreKimatsuIkkatsuTotalNoAppearance27
        Me.lblSaikenKojoTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaikenKojoTotalNo.Location = New System.Drawing.Point(663, 1459)
        Me.lblSaikenKojoTotalNo.Name = "lblSaikenKojoTotalNo"
        Me.lblSaikenKojoTotalNo.Size = New System.Drawing.Size(20, 86)
        Me.lblSaikenKojoTotalNo.TabIndex = 113
        Me.lblSaikenKojoTotalNo.Text = "28"
        Dim lblSaikenKimatsuIkkatsuTotalNoAppearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblSaikenKimatsuIkkatsuTotalNoAppearance19.TextHAlignAsString = "Center"
        lblSaikenKimatsuIkkatsuTotalNoAppearance19.TextVAlignAsString = "Middle"
        Me.lblSaikenKojoRateNo.Appearance = lblSaikenKimatsuIkkatsuTotalNoAppearance19
        Me.lblSaikenKojoRateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaikenKojoRateNo.Location = New System.Drawing.Point(663, 1371)
        Me.lblSaikenKojoRateNo.Name = "lblSaikenKojoRateNo"
        Me.lblSaikenKojoRateNo.Size = New System.Drawing.Size(20, 88)
        Me.lblSaikenKojoRateNo.TabIndex = 110
        Me.lblSaikenKojoRateNo.Text = "27"
        Dim lblKimatsuIkkatsuTotalAppearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblKimatsuIkkatsuTotalAppearance22.TextHAlignAsString = "Center"
        lblKimatsuIkkatsuTotalAppearance22.TextVAlignAsString = "Middle"
        Me.lblKimatsuIkkatsuTotalTo120331No.Appearance = lblKimatsuIkkatsuTotalAppearance22
        Me.lblKimatsuIkkatsuTotalTo120331No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuIkkatsuTotalTo120331No.Location = New System.Drawing.Point(253, 1371)
        Me.lblKimatsuIkkatsuTotalTo120331No.Name = "lblKimatsuIkkatsuTotalTo120331No"
        Me.lblKimatsuIkkatsuTotalTo120331No.Size = New System.Drawing.Size(20, 86)
        Me.lblKimatsuIkkatsuTotalTo120331No.TabIndex = 104
        Me.lblKimatsuIkkatsuTotalTo120331No.Text = "25"
        Dim lblBefore3YearsShiharaigengakuKeikaSonshitsuDoAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblBefore3YearsShiharaigengakuKeikaSonshitsuDoAppearance.TextHAlignAsString = "Center"
        lblBefore3YearsShiharaigengakuKeikaSonshitsuDoAppearance.TextVAlignAsString = "Top"
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.Appearance = lblBefore3YearsShiharaigengakuKeikaSonshitsuDoAppearance
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!)
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.JustifyFull = True
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.JustifyPaddingLeft = 3
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.JustifyPaddingRight = 3
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.Location = New System.Drawing.Point(465, 377)
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.Name = "lblBefore3YearsKashidaoreSonshitsuNi1"
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.Size = New System.Drawing.Size(198, 13)
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.TabIndex = 888
        Me.lblBefore3YearsKashidaoreSonshitsuNi1.Text = "別表十一(一)「24の計」の合計額"
        Dim lblShiharaigengakuKeikaSonshitsuGokei1Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblShiharaigengakuKeikaSonshitsuGokei1Appearance22.TextHAlignAsString = "Center"
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1.Appearance = lblShiharaigengakuKeikaSonshitsuGokei1Appearance22
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1.Location = New System.Drawing.Point(437, 213)
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1.Name = "lblZen3nennaiRenketsuNendoSonshitsugakuGokei1"
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1.Size = New System.Drawing.Size(13, 260)
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1.TabIndex = 716
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "前3年内事業年度  設立事業年度である"
        Dim lblShiharaigengakuKeikaSonshitsuGokei2Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblShiharaigengakuKeikaSonshitsuGokei2Appearance31.TextHAlignAsString = "Center"
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2.Appearance = lblShiharaigengakuKeikaSonshitsuGokei2Appearance31
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2.Location = New System.Drawing.Point(451, 213)
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2.Name = "lblZen3nennaiRenketsuNendoSonshitsugakuGokei2"
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2.Size = New System.Drawing.Size(13, 260)
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2.TabIndex = 717
        Me.lblZen3nennaiRenketsuNendoSonshitsugakuGokei2.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "場合には当該事業年度　の"
        Dim lblBefore3YearsKimatsuIkkatsuChoboNenwari2Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblBefore3YearsKimatsuIkkatsuChoboNenwari2Appearance.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.Appearance = lblBefore3YearsKimatsuIkkatsuChoboNenwari2Appearance
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.JustifyPaddingRight = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.Location = New System.Drawing.Point(476, 121)
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.Name = "lblBefore3YearsKimatsuIkkatsuChoboNenwari2"
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.Size = New System.Drawing.Size(147, 12)
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.TabIndex = 60
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari2.Text = "前3年内事業年度における"
        Dim lblBefore3YearsKimatsuIkkatsuChoboNenwari1Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblBefore3YearsKimatsuIkkatsuChoboNenwari1Appearance.TextHAlignAsString = "Center"
        lblBefore3YearsKimatsuIkkatsuChoboNenwari1Appearance.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.Appearance = lblBefore3YearsKimatsuIkkatsuChoboNenwari1Appearance
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.JustifyPaddingRight = 1
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.Location = New System.Drawing.Point(457, 104)
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.Name = "lblBefore3YearsKimatsuIkkatsuChoboNenwari1"
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.Size = New System.Drawing.Size(185, 14)
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.TabIndex = 59
        Me.lblBefore3YearsKimatsuIkkatsuChoboNenwari1.Text = "(8)"
        Dim lblShiha2KeikaSonshitsuAppearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblShiha2KeikaSonshitsuAppearance13.TextHAlignAsString = "Center"
        lblShiha2KeikaSonshitsuAppearance13.TextVAlignAsString = "Middle"
        Me.lblKashidaoreJissekiRitsu4.Appearance = lblShiha2KeikaSonshitsuAppearance13
        Me.lblKashidaoreJissekiRitsu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreJissekiRitsu4.JustifyPaddingLeft = 1
        Me.lblKashidaoreJissekiRitsu4.JustifyPaddingRight = 1
        Me.lblKashidaoreJissekiRitsu4.Location = New System.Drawing.Point(623, 642)
        Me.lblKashidaoreJissekiRitsu4.Name = "lblKashidaoreJissekiRitsu4"
        Me.lblKashidaoreJissekiRitsu4.Size = New System.Drawing.Size(32, 14)
        Me.lblKashidaoreJissekiRitsu4.TabIndex = 779
        Me.lblKashidaoreJissekiRitsu4.Text = "(9)"

        '----------------------------------------------------------------------------------------------------
        '【固定】ガイド
        '----------------------------------------------------------------------------------------------------
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Dim gpbKoteiGuideAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        gpbKoteiGuideAppearance.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = gpbKoteiGuideAppearance
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 4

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

        '----------------------------------------------------------------------------------------------------
        '処理区分
        '----------------------------------------------------------------------------------------------------
        Me.pnlShoriSelect.Controls.Add(Me.cboShoriKbn)
        Me.pnlShoriSelect.Controls.Add(Me.lblShoriKbn)
        Me.pnlShoriSelect.Location = New System.Drawing.Point(4, 32)
        Me.pnlShoriSelect.Name = "pnlShoriSelect"
        Me.pnlShoriSelect.Size = New System.Drawing.Size(224, 26)
        Me.pnlShoriSelect.TabIndex = 0

        Me.cboShoriKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShoriKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShoriKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShoriKbn.Location = New System.Drawing.Point(83, 3)
        Me.cboShoriKbn.Name = "cboShoriKbn"
        Me.cboShoriKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShoriKbn.Size = New System.Drawing.Size(139, 20)
        Me.cboShoriKbn.TabIndex = 0
        Me.cboShoriKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.cboShoriKbn.Value = ""

        Dim lblGensenKbnAppearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        lblGensenKbnAppearance43.TextHAlignAsString = "Center"
        lblGensenKbnAppearance43.TextVAlignAsString = "Middle"
        Me.lblShoriKbn.Appearance = lblGensenKbnAppearance43
        Me.lblShoriKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoriKbn.JustifyPaddingLeft = 5
        Me.lblShoriKbn.JustifyPaddingRight = 140
        Me.lblShoriKbn.Location = New System.Drawing.Point(2, 2)
        Me.lblShoriKbn.Name = "lblShoriKbn"
        Me.lblShoriKbn.Size = New System.Drawing.Size(86, 21)
        Me.lblShoriKbn.TabIndex = 1
        Me.lblShoriKbn.Text = "処理区分："

        '----------------------------------------------------------------------------------------------------
        'ガイド
        '----------------------------------------------------------------------------------------------------
        Me.guiKamoku.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.BottomLeft
        Me.guiKamoku.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiKamoku.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamoku.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamoku.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamoku.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)

        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlShoriSelect)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu)
        Me.Controls.Add(lblTitle)
        Me.Name = "frmHtsB11x01x02"
        Me.ReportClassName = New String() {"HtsB11x01x02Edit"}
        Me.Controls.SetChildIndex(lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlShoriSelect, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHtsHojinKashidaoreSonSannyuIkkatsu.ResumeLayout(False)
        CType(Me.txtBefore3YearsKimatsuIkkatsuChoboTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireKashidaoreJissekiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlIkkatsuHyokaKinsenSaikenMeisai.ResumeLayout(False)
        CType(Me.dgdIkkatsuHyokaKinsenSaikenMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaikenKojoRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaikenKojoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaikenKojoTotalTo120331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitChokaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoteiKuriireRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKojogoKimatsuIkkatsuChoboTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuIkkatsuChoboTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToukiKuriireGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashidaoreJissekiRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBefore3YearsJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuNi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuRo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBefore3YearsKashidaoreSonshitsuI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBefore3YearsKimatsuIkkatsuChoboNenwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuIkkatsuTotalTo120331, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlShoriSelect.ResumeLayout(False)
        CType(Me.cboShoriKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
