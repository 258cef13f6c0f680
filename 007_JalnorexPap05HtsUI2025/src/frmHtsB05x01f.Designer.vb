<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsB05x01f
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim customToolTipInfo1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB05x01f))
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKbnNum4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKbnNum3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKbnNum2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKbnNum1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblZo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiZogen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuGenzaiShihonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKishuGenzaiShihonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKabushikiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiGenzaiShihonGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiGenzaiShihonGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSashihikiGenzaiShihonGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsB05x01xFuhyo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.dgdHtsB05x01xFuhyo = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtHtsB05x01xFuhyo = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.txtBiko = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblBiko = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlHtsB05x01xFuhyo.SuspendLayout()
        Me.dgdHtsB05x01xFuhyo.SuspendLayout()
        CType(Me.shtHtsB05x01xFuhyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 1
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(408, 16)
        Me.lblFrmTitle.TabIndex = 3
        Me.lblFrmTitle.Text = "別表五(一)付表　種類資本金額の計算に関する明細書"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(654, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine4.TabIndex = 17
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(496, 32)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine3.TabIndex = 22
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(809, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 667)
        Me.JalnorexLine33.TabIndex = 16
        Me.JalnorexLine33.TabStop = False
        '
        'lblKbnNum4
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKbnNum4.Appearance = Appearance15
        Me.lblKbnNum4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbnNum4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbnNum4.Location = New System.Drawing.Point(659, 67)
        Me.lblKbnNum4.Name = "lblKbnNum4"
        Me.lblKbnNum4.Size = New System.Drawing.Size(148, 15)
        Me.lblKbnNum4.TabIndex = 13
        Me.lblKbnNum4.Text = "④"
        '
        'lblKbnNum3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKbnNum3.Appearance = Appearance5
        Me.lblKbnNum3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbnNum3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbnNum3.Location = New System.Drawing.Point(502, 67)
        Me.lblKbnNum3.Name = "lblKbnNum3"
        Me.lblKbnNum3.Size = New System.Drawing.Size(148, 15)
        Me.lblKbnNum3.TabIndex = 9
        Me.lblKbnNum3.Text = "③"
        '
        'lblKbnNum2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKbnNum2.Appearance = Appearance2
        Me.lblKbnNum2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbnNum2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbnNum2.Location = New System.Drawing.Point(346, 67)
        Me.lblKbnNum2.Name = "lblKbnNum2"
        Me.lblKbnNum2.Size = New System.Drawing.Size(148, 15)
        Me.lblKbnNum2.TabIndex = 7
        Me.lblKbnNum2.Text = "②"
        '
        'lblKbnNum1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKbnNum1.Appearance = Appearance3
        Me.lblKbnNum1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbnNum1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbnNum1.Location = New System.Drawing.Point(171, 67)
        Me.lblKbnNum1.Name = "lblKbnNum1"
        Me.lblKbnNum1.Size = New System.Drawing.Size(168, 15)
        Me.lblKbnNum1.TabIndex = 4
        Me.lblKbnNum1.Text = "①"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine6.Location = New System.Drawing.Point(2, 84)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine6.TabIndex = 1724
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine5.Location = New System.Drawing.Point(168, 63)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(642, 1)
        Me.JalnorexLine5.TabIndex = 20
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine11.Location = New System.Drawing.Point(341, 32)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(313, 1)
        Me.JalnorexLine11.TabIndex = 21
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(341, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine1.TabIndex = 18
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(167, 1)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 83)
        Me.JalnorexLine2.TabIndex = 19
        Me.JalnorexLine2.TabStop = False
        '
        'lblZo
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblZo.Appearance = Appearance32
        Me.lblZo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZo.Location = New System.Drawing.Point(502, 36)
        Me.lblZo.Name = "lblZo"
        Me.lblZo.Size = New System.Drawing.Size(148, 26)
        Me.lblZo.TabIndex = 8
        Me.lblZo.Text = "増"
        '
        'lblGen
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblGen.Appearance = Appearance34
        Me.lblGen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGen.Location = New System.Drawing.Point(346, 36)
        Me.lblGen.Name = "lblGen"
        Me.lblGen.Size = New System.Drawing.Size(148, 26)
        Me.lblGen.TabIndex = 6
        Me.lblGen.Text = "減"
        '
        'lblTokiZogen
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblTokiZogen.Appearance = Appearance22
        Me.lblTokiZogen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiZogen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZogen.JustifyFull = True
        Me.lblTokiZogen.Location = New System.Drawing.Point(346, 4)
        Me.lblTokiZogen.Name = "lblTokiZogen"
        Me.lblTokiZogen.Size = New System.Drawing.Size(304, 27)
        Me.lblTokiZogen.TabIndex = 5
        Me.lblTokiZogen.Text = " 当期の増減 "
        '
        'lblKishuGenzaiShihonGaku2
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKishuGenzaiShihonGaku2.Appearance = Appearance29
        Me.lblKishuGenzaiShihonGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKishuGenzaiShihonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuGenzaiShihonGaku2.JustifyFull = True
        Me.lblKishuGenzaiShihonGaku2.Location = New System.Drawing.Point(171, 34)
        Me.lblKishuGenzaiShihonGaku2.Name = "lblKishuGenzaiShihonGaku2"
        Me.lblKishuGenzaiShihonGaku2.Size = New System.Drawing.Size(168, 27)
        Me.lblKishuGenzaiShihonGaku2.TabIndex = 3
        Me.lblKishuGenzaiShihonGaku2.Text = "種類資本金額"
        '
        'lblKishuGenzaiShihonGaku1
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKishuGenzaiShihonGaku1.Appearance = Appearance30
        Me.lblKishuGenzaiShihonGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKishuGenzaiShihonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuGenzaiShihonGaku1.JustifyFull = True
        Me.lblKishuGenzaiShihonGaku1.Location = New System.Drawing.Point(171, 5)
        Me.lblKishuGenzaiShihonGaku1.Name = "lblKishuGenzaiShihonGaku1"
        Me.lblKishuGenzaiShihonGaku1.Size = New System.Drawing.Size(168, 27)
        Me.lblKishuGenzaiShihonGaku1.TabIndex = 2
        Me.lblKishuGenzaiShihonGaku1.Text = "期首現在"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 665)
        Me.JalnorexLine34.TabIndex = 14
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(809, 2)
        Me.JalnorexLine12.TabIndex = 15
        Me.JalnorexLine12.TabStop = False
        '
        'lblKabushikiShurui
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKabushikiShurui.Appearance = Appearance4
        Me.lblKabushikiShurui.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKabushikiShurui.JustifyFull = True
        Me.lblKabushikiShurui.Location = New System.Drawing.Point(6, 3)
        Me.lblKabushikiShurui.Name = "lblKabushikiShurui"
        Me.lblKabushikiShurui.Size = New System.Drawing.Size(160, 81)
        Me.lblKabushikiShurui.TabIndex = 1
        Me.lblKabushikiShurui.Text = " 株式の種類 "
        '
        'lblSashihikiGenzaiShihonGaku3
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblSashihikiGenzaiShihonGaku3.Appearance = Appearance16
        Me.lblSashihikiGenzaiShihonGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGenzaiShihonGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGenzaiShihonGaku3.Location = New System.Drawing.Point(662, 46)
        Me.lblSashihikiGenzaiShihonGaku3.Name = "lblSashihikiGenzaiShihonGaku3"
        Me.lblSashihikiGenzaiShihonGaku3.Size = New System.Drawing.Size(140, 16)
        Me.lblSashihikiGenzaiShihonGaku3.TabIndex = 12
        Me.lblSashihikiGenzaiShihonGaku3.Text = "①－②＋③"
        '
        'lblSashihikiGenzaiShihonGaku2
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblSashihikiGenzaiShihonGaku2.Appearance = Appearance17
        Me.lblSashihikiGenzaiShihonGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGenzaiShihonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGenzaiShihonGaku2.JustifyFull = True
        Me.lblSashihikiGenzaiShihonGaku2.Location = New System.Drawing.Point(662, 26)
        Me.lblSashihikiGenzaiShihonGaku2.Name = "lblSashihikiGenzaiShihonGaku2"
        Me.lblSashihikiGenzaiShihonGaku2.Size = New System.Drawing.Size(140, 16)
        Me.lblSashihikiGenzaiShihonGaku2.TabIndex = 11
        Me.lblSashihikiGenzaiShihonGaku2.Text = "種類資本金額"
        '
        'lblSashihikiGenzaiShihonGaku1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblSashihikiGenzaiShihonGaku1.Appearance = Appearance18
        Me.lblSashihikiGenzaiShihonGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiGenzaiShihonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiGenzaiShihonGaku1.JustifyFull = True
        Me.lblSashihikiGenzaiShihonGaku1.Location = New System.Drawing.Point(662, 7)
        Me.lblSashihikiGenzaiShihonGaku1.Name = "lblSashihikiGenzaiShihonGaku1"
        Me.lblSashihikiGenzaiShihonGaku1.Size = New System.Drawing.Size(140, 16)
        Me.lblSashihikiGenzaiShihonGaku1.TabIndex = 10
        Me.lblSashihikiGenzaiShihonGaku1.Text = "差引翌期首現在"
        '
        'pnlHtsB05x01xFuhyo
        '
        Me.pnlHtsB05x01xFuhyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsB05x01xFuhyo.AutoScroll = True
        Me.pnlHtsB05x01xFuhyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine34)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.dgdHtsB05x01xFuhyo)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.txtBiko)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblBiko)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblKbnNum4)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblKbnNum3)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblKbnNum2)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblKbnNum1)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblZo)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblGen)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblTokiZogen)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblKishuGenzaiShihonGaku2)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblKishuGenzaiShihonGaku1)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblKabushikiShurui)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblSashihikiGenzaiShihonGaku3)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblSashihikiGenzaiShihonGaku2)
        Me.pnlHtsB05x01xFuhyo.Controls.Add(Me.lblSashihikiGenzaiShihonGaku1)
        Me.pnlHtsB05x01xFuhyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHtsB05x01xFuhyo.Location = New System.Drawing.Point(4, 32)
        Me.pnlHtsB05x01xFuhyo.Name = "pnlHtsB05x01xFuhyo"
        Me.pnlHtsB05x01xFuhyo.Size = New System.Drawing.Size(828, 476)
        Me.pnlHtsB05x01xFuhyo.TabIndex = 0
        '
        'dgdHtsB05x01xFuhyo
        '
        Me.dgdHtsB05x01xFuhyo.AllowTabsResize = False
        Me.dgdHtsB05x01xFuhyo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdHtsB05x01xFuhyo.Controls.Add(Me.shtHtsB05x01xFuhyo)
        Me.dgdHtsB05x01xFuhyo.KeepHighlighted = False
        Me.dgdHtsB05x01xFuhyo.Location = New System.Drawing.Point(1, 85)
        Me.dgdHtsB05x01xFuhyo.Name = "dgdHtsB05x01xFuhyo"
        Me.dgdHtsB05x01xFuhyo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHtsB05x01xFuhyo.ShowTabs = False
        Me.dgdHtsB05x01xFuhyo.Size = New System.Drawing.Size(809, 371)
        Me.dgdHtsB05x01xFuhyo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdHtsB05x01xFuhyo.TabIndex = 0
        '
        'shtHtsB05x01xFuhyo
        '
        Me.shtHtsB05x01xFuhyo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtHtsB05x01xFuhyo.CustomToolTipInfo = customToolTipInfo1
        Me.shtHtsB05x01xFuhyo.Data = CType(resources.GetObject("shtHtsB05x01xFuhyo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtHtsB05x01xFuhyo.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.SheetHelpGuideAndGR
        Me.shtHtsB05x01xFuhyo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtHtsB05x01xFuhyo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtHtsB05x01xFuhyo.Location = New System.Drawing.Point(0, 0)
        Me.shtHtsB05x01xFuhyo.Name = "shtHtsB05x01xFuhyo"
        Me.shtHtsB05x01xFuhyo.Size = New System.Drawing.Size(809, 371)
        Me.shtHtsB05x01xFuhyo.TabIndex = 0
        Me.shtHtsB05x01xFuhyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtBiko
        '
        Me.txtBiko.BackColor = System.Drawing.Color.White
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko.HighlightText = True
        Me.txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Conversion
        Me.txtBiko.IsScaleChanging = False
        Me.txtBiko.Location = New System.Drawing.Point(47, 486)
        Me.txtBiko.MaxLength = 80
        Me.txtBiko.MaxRow = 10
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko.Size = New System.Drawing.Size(649, 173)
        Me.txtBiko.TabIndex = 0
        Me.txtBiko.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine22.LineWidth = 2
        Me.JalnorexLine22.Location = New System.Drawing.Point(1, 666)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(810, 2)
        Me.JalnorexLine22.TabIndex = 1814
        Me.JalnorexLine22.TabStop = False
        '
        'lblBiko
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblBiko.Appearance = Appearance19
        Me.lblBiko.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBiko.Location = New System.Drawing.Point(5, 462)
        Me.lblBiko.Name = "lblBiko"
        Me.lblBiko.Size = New System.Drawing.Size(171, 19)
        Me.lblBiko.TabIndex = 23
        Me.lblBiko.Text = " 備考　　　 "
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance14
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 2
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'frmHtsB05x01f
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.pnlHtsB05x01xFuhyo)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Name = "frmHtsB05x01f"
        Me.ReportClassName = New String() {"HtsB05x01fEdit"}
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsB05x01xFuhyo, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHtsB05x01xFuhyo.ResumeLayout(False)
        Me.dgdHtsB05x01xFuhyo.ResumeLayout(False)
        CType(Me.shtHtsB05x01xFuhyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKbnNum4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbnNum3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbnNum2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbnNum1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblGen As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuGenzaiShihonGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuGenzaiShihonGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine34 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKabushikiShurui As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiGenzaiShihonGaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiGenzaiShihonGaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSashihikiGenzaiShihonGaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblBiko As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine22 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTokiZogen As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtBiko As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblZo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlHtsB05x01xFuhyo As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents dgdHtsB05x01xFuhyo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtHtsB05x01xFuhyo As Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
End Class
