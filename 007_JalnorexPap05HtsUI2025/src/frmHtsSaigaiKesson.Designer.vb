<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsSaigaiKesson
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
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlSaigaiKessonMeisai1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblSaigaiKessonKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKurimodoshiKampuNendo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurimodoshiKampuNendo1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKurimodoshiKampuNendo2To = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtKurimodoshiKampuNendo2From = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtKurimodoshiKampuNendo1To = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtKurimodoshiKampuNendo1From = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3()
        Me.txtKurimodoshiKessonKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKampuNendoKurimodoshiKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuNendoKurimodoshiKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKurimodoshiKessonKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurimodoshiKessonKingaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurimodoshiKessonKingaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKurimodoshiKampuNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtSaigaiKessonKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKurimodoshiKessonKingaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSaigaiKessonKingaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKampuNendoKurimodoshiKingaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKurimodoshiKessonKingaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblSaigaiKessonMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtKampuNendoKurimodoshiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblFrmTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.pnlSaigaiKessonMeisai1.SuspendLayout()
        CType(Me.txtKurimodoshiKessonKingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaigaiKessonKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKurimodoshiKessonKingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKampuNendoKurimodoshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 6
        '
        'pnlSaigaiKessonMeisai1
        '
        Me.pnlSaigaiKessonMeisai1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblSaigaiKessonKingaku1)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine12)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKurimodoshiKampuNendo2)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKurimodoshiKampuNendo1)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.txtKurimodoshiKampuNendo2To)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.txtKurimodoshiKampuNendo2From)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.txtKurimodoshiKampuNendo1To)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.txtKurimodoshiKampuNendo1From)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.txtKurimodoshiKessonKingaku1)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine5)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKampuNendoKurimodoshiKingaku2)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKampuNendoKurimodoshiKingaku1)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine9)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblEn2)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine8)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine7)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine6)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKurimodoshiKessonKingaku2)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKurimodoshiKessonKingaku1)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKurimodoshiKessonKingaku3)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine21)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKurimodoshiKampuNendo)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine4)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine3)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine2)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKampuNendoKurimodoshiKingakuUtiwake1)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKampuNendoKurimodoshiKingakuUtiwake2)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.txtSaigaiKessonKingaku)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblEn1)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKurimodoshiKessonKingaku4)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblSaigaiKessonKingaku3)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblKampuNendoKurimodoshiKingaku3)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.txtKurimodoshiKessonKingaku2)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.lblSaigaiKessonMeisai)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine16)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine14)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine10)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine23)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.txtKampuNendoKurimodoshiKingaku)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine11)
        Me.pnlSaigaiKessonMeisai1.Controls.Add(Me.JalnorexLine1)
        Me.pnlSaigaiKessonMeisai1.Location = New System.Drawing.Point(6, 39)
        Me.pnlSaigaiKessonMeisai1.Name = "pnlSaigaiKessonMeisai1"
        Me.pnlSaigaiKessonMeisai1.Size = New System.Drawing.Size(774, 208)
        Me.pnlSaigaiKessonMeisai1.TabIndex = 88
        '
        'lblSaigaiKessonKingaku1
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblSaigaiKessonKingaku1.Appearance = Appearance19
        Me.lblSaigaiKessonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiKessonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiKessonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiKessonKingaku1.Location = New System.Drawing.Point(3, 64)
        Me.lblSaigaiKessonKingaku1.Name = "lblSaigaiKessonKingaku1"
        Me.lblSaigaiKessonKingaku1.Size = New System.Drawing.Size(198, 34)
        Me.lblSaigaiKessonKingaku1.TabIndex = 3
        Me.lblSaigaiKessonKingaku1.Text = "災  害  損  失  欠  損  金  額"
        Me.lblSaigaiKessonKingaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(432, 93)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine12.TabIndex = 98
        Me.JalnorexLine12.TabStop = False
        '
        'lblKurimodoshiKampuNendo2
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKampuNendo2.Appearance = Appearance20
        Me.lblKurimodoshiKampuNendo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKurimodoshiKampuNendo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKurimodoshiKampuNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKampuNendo2.Location = New System.Drawing.Point(411, 153)
        Me.lblKurimodoshiKampuNendo2.Name = "lblKurimodoshiKampuNendo2"
        Me.lblKurimodoshiKampuNendo2.Size = New System.Drawing.Size(20, 50)
        Me.lblKurimodoshiKampuNendo2.TabIndex = 97
        Me.lblKurimodoshiKampuNendo2.Text = "前期"
        '
        'lblKurimodoshiKampuNendo1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKampuNendo1.Appearance = Appearance6
        Me.lblKurimodoshiKampuNendo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKurimodoshiKampuNendo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKurimodoshiKampuNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKampuNendo1.Location = New System.Drawing.Point(411, 98)
        Me.lblKurimodoshiKampuNendo1.Name = "lblKurimodoshiKampuNendo1"
        Me.lblKurimodoshiKampuNendo1.Size = New System.Drawing.Size(20, 50)
        Me.lblKurimodoshiKampuNendo1.TabIndex = 96
        Me.lblKurimodoshiKampuNendo1.Text = "前々期"
        '
        'txtKurimodoshiKampuNendo2To
        '
        Me.txtKurimodoshiKampuNendo2To.ButtonWidth = 14
        Me.txtKurimodoshiKampuNendo2To.Day = 0
        Me.txtKurimodoshiKampuNendo2To.DefaultValue = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo2To.Era = "令和"
        Me.txtKurimodoshiKampuNendo2To.EraNumber = 5
        Me.txtKurimodoshiKampuNendo2To.EraRangeDate = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo2To.EraSetting = True
        Me.txtKurimodoshiKampuNendo2To.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiKampuNendo2To.Location = New System.Drawing.Point(440, 179)
        Me.txtKurimodoshiKampuNendo2To.Month = 0
        Me.txtKurimodoshiKampuNendo2To.Name = "txtKurimodoshiKampuNendo2To"
        Me.txtKurimodoshiKampuNendo2To.Size = New System.Drawing.Size(148, 24)
        Me.txtKurimodoshiKampuNendo2To.TabIndex = 4
        Me.txtKurimodoshiKampuNendo2To.Value = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo2To.Year = 0
        '
        'txtKurimodoshiKampuNendo2From
        '
        Me.txtKurimodoshiKampuNendo2From.ButtonWidth = 14
        Me.txtKurimodoshiKampuNendo2From.Day = 0
        Me.txtKurimodoshiKampuNendo2From.DefaultValue = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo2From.Era = "令和"
        Me.txtKurimodoshiKampuNendo2From.EraNumber = 5
        Me.txtKurimodoshiKampuNendo2From.EraRangeDate = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo2From.EraSetting = True
        Me.txtKurimodoshiKampuNendo2From.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiKampuNendo2From.Location = New System.Drawing.Point(440, 152)
        Me.txtKurimodoshiKampuNendo2From.Month = 0
        Me.txtKurimodoshiKampuNendo2From.Name = "txtKurimodoshiKampuNendo2From"
        Me.txtKurimodoshiKampuNendo2From.Size = New System.Drawing.Size(148, 24)
        Me.txtKurimodoshiKampuNendo2From.TabIndex = 3
        Me.txtKurimodoshiKampuNendo2From.Value = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo2From.Year = 0
        '
        'txtKurimodoshiKampuNendo1To
        '
        Me.txtKurimodoshiKampuNendo1To.ButtonWidth = 14
        Me.txtKurimodoshiKampuNendo1To.Day = 0
        Me.txtKurimodoshiKampuNendo1To.DefaultValue = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo1To.Era = "令和"
        Me.txtKurimodoshiKampuNendo1To.EraNumber = 5
        Me.txtKurimodoshiKampuNendo1To.EraRangeDate = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo1To.EraSetting = True
        Me.txtKurimodoshiKampuNendo1To.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiKampuNendo1To.Location = New System.Drawing.Point(440, 123)
        Me.txtKurimodoshiKampuNendo1To.Month = 0
        Me.txtKurimodoshiKampuNendo1To.Name = "txtKurimodoshiKampuNendo1To"
        Me.txtKurimodoshiKampuNendo1To.Size = New System.Drawing.Size(148, 24)
        Me.txtKurimodoshiKampuNendo1To.TabIndex = 1
        Me.txtKurimodoshiKampuNendo1To.Value = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo1To.Year = 0
        '
        'txtKurimodoshiKampuNendo1From
        '
        Me.txtKurimodoshiKampuNendo1From.ButtonWidth = 14
        Me.txtKurimodoshiKampuNendo1From.Day = 0
        Me.txtKurimodoshiKampuNendo1From.DefaultValue = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo1From.Era = "令和"
        Me.txtKurimodoshiKampuNendo1From.EraNumber = 5
        Me.txtKurimodoshiKampuNendo1From.EraRangeDate = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo1From.EraSetting = True
        Me.txtKurimodoshiKampuNendo1From.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiKampuNendo1From.Location = New System.Drawing.Point(440, 96)
        Me.txtKurimodoshiKampuNendo1From.Month = 0
        Me.txtKurimodoshiKampuNendo1From.Name = "txtKurimodoshiKampuNendo1From"
        Me.txtKurimodoshiKampuNendo1From.Size = New System.Drawing.Size(148, 24)
        Me.txtKurimodoshiKampuNendo1From.TabIndex = 0
        Me.txtKurimodoshiKampuNendo1From.Value = New Date(CType(0, Long))
        Me.txtKurimodoshiKampuNendo1From.Year = 0
        '
        'txtKurimodoshiKessonKingaku1
        '
        Me.txtKurimodoshiKessonKingaku1.BackColor = System.Drawing.Color.White
        Me.txtKurimodoshiKessonKingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurimodoshiKessonKingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKurimodoshiKessonKingaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKurimodoshiKessonKingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiKessonKingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurimodoshiKessonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiKessonKingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiKessonKingaku1.Location = New System.Drawing.Point(628, 111)
        Me.txtKurimodoshiKessonKingaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurimodoshiKessonKingaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurimodoshiKessonKingaku1.Name = "txtKurimodoshiKessonKingaku1"
        Me.txtKurimodoshiKessonKingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKurimodoshiKessonKingaku1.Size = New System.Drawing.Size(130, 20)
        Me.txtKurimodoshiKessonKingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurimodoshiKessonKingaku1.TabIndex = 2
        Me.txtKurimodoshiKessonKingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurimodoshiKessonKingaku1.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(594, 93)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 113)
        Me.JalnorexLine5.TabIndex = 76
        Me.JalnorexLine5.TabStop = False
        '
        'lblKampuNendoKurimodoshiKingaku2
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKampuNendoKurimodoshiKingaku2.Appearance = Appearance17
        Me.lblKampuNendoKurimodoshiKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKampuNendoKurimodoshiKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKampuNendoKurimodoshiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuNendoKurimodoshiKingaku2.Location = New System.Drawing.Point(2, 158)
        Me.lblKampuNendoKurimodoshiKingaku2.Name = "lblKampuNendoKurimodoshiKingaku2"
        Me.lblKampuNendoKurimodoshiKingaku2.Size = New System.Drawing.Size(198, 34)
        Me.lblKampuNendoKurimodoshiKingaku2.TabIndex = 85
        Me.lblKampuNendoKurimodoshiKingaku2.Text = "還付所得事業年度に繰り戻す金額"
        Me.lblKampuNendoKurimodoshiKingaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKampuNendoKurimodoshiKingaku1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKampuNendoKurimodoshiKingaku1.Appearance = Appearance18
        Me.lblKampuNendoKurimodoshiKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKampuNendoKurimodoshiKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKampuNendoKurimodoshiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuNendoKurimodoshiKingaku1.Location = New System.Drawing.Point(3, 133)
        Me.lblKampuNendoKurimodoshiKingaku1.Name = "lblKampuNendoKurimodoshiKingaku1"
        Me.lblKampuNendoKurimodoshiKingaku1.Size = New System.Drawing.Size(198, 34)
        Me.lblKampuNendoKurimodoshiKingaku1.TabIndex = 84
        Me.lblKampuNendoKurimodoshiKingaku1.Text = "(1)のうち前２年以内に開始した"
        Me.lblKampuNendoKurimodoshiKingaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(407, 149)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(365, 1)
        Me.JalnorexLine9.TabIndex = 83
        Me.JalnorexLine9.TabStop = False
        '
        'lblEn2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance8
        Me.lblEn2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(752, 95)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(20, 18)
        Me.lblEn2.TabIndex = 82
        Me.lblEn2.Text = "円"
        Me.lblEn2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(615, 74)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(157, 1)
        Me.JalnorexLine8.TabIndex = 81
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(407, 93)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(365, 1)
        Me.JalnorexLine7.TabIndex = 80
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(614, 41)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine6.TabIndex = 79
        Me.JalnorexLine6.TabStop = False
        '
        'lblKurimodoshiKessonKingaku2
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKessonKingaku2.Appearance = Appearance16
        Me.lblKurimodoshiKessonKingaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKurimodoshiKessonKingaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKurimodoshiKessonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKessonKingaku2.Location = New System.Drawing.Point(592, 167)
        Me.lblKurimodoshiKessonKingaku2.Name = "lblKurimodoshiKessonKingaku2"
        Me.lblKurimodoshiKessonKingaku2.Size = New System.Drawing.Size(27, 19)
        Me.lblKurimodoshiKessonKingaku2.TabIndex = 78
        Me.lblKurimodoshiKessonKingaku2.Text = "②"
        Me.lblKurimodoshiKessonKingaku2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKurimodoshiKessonKingaku1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKessonKingaku1.Appearance = Appearance12
        Me.lblKurimodoshiKessonKingaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKurimodoshiKessonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKurimodoshiKessonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKessonKingaku1.Location = New System.Drawing.Point(592, 111)
        Me.lblKurimodoshiKessonKingaku1.Name = "lblKurimodoshiKessonKingaku1"
        Me.lblKurimodoshiKessonKingaku1.Size = New System.Drawing.Size(27, 19)
        Me.lblKurimodoshiKessonKingaku1.TabIndex = 77
        Me.lblKurimodoshiKessonKingaku1.Text = "①"
        Me.lblKurimodoshiKessonKingaku1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKurimodoshiKessonKingaku3
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKessonKingaku3.Appearance = Appearance13
        Me.lblKurimodoshiKessonKingaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKurimodoshiKessonKingaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKurimodoshiKessonKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKessonKingaku3.Location = New System.Drawing.Point(616, 43)
        Me.lblKurimodoshiKessonKingaku3.Name = "lblKurimodoshiKessonKingaku3"
        Me.lblKurimodoshiKessonKingaku3.Size = New System.Drawing.Size(155, 34)
        Me.lblKurimodoshiKessonKingaku3.TabIndex = 74
        Me.lblKurimodoshiKessonKingaku3.Text = "繰り戻す災害損失欠損金額"
        Me.lblKurimodoshiKessonKingaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(201, 42)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine21.TabIndex = 36
        Me.JalnorexLine21.TabStop = False
        '
        'lblKurimodoshiKampuNendo
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKampuNendo.Appearance = Appearance7
        Me.lblKurimodoshiKampuNendo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKurimodoshiKampuNendo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKurimodoshiKampuNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKampuNendo.Location = New System.Drawing.Point(408, 50)
        Me.lblKurimodoshiKampuNendo.Name = "lblKurimodoshiKampuNendo"
        Me.lblKurimodoshiKampuNendo.Size = New System.Drawing.Size(205, 34)
        Me.lblKurimodoshiKampuNendo.TabIndex = 73
        Me.lblKurimodoshiKampuNendo.Text = "繰り戻す還付所得事業年度"
        Me.lblKurimodoshiKampuNendo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(406, 41)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine4.TabIndex = 72
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(222, 42)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine3.TabIndex = 71
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(384, 41)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 165)
        Me.JalnorexLine2.TabIndex = 68
        Me.JalnorexLine2.TabStop = False
        '
        'lblKampuNendoKurimodoshiKingakuUtiwake1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.Appearance = Appearance1
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.Location = New System.Drawing.Point(382, 74)
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.Name = "lblKampuNendoKurimodoshiKingakuUtiwake1"
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.Size = New System.Drawing.Size(28, 18)
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.TabIndex = 70
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.Text = "(2)"
        Me.lblKampuNendoKurimodoshiKingakuUtiwake1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKampuNendoKurimodoshiKingakuUtiwake2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.Appearance = Appearance2
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.Location = New System.Drawing.Point(387, 43)
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.Name = "lblKampuNendoKurimodoshiKingakuUtiwake2"
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.Size = New System.Drawing.Size(20, 160)
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.TabIndex = 69
        Me.lblKampuNendoKurimodoshiKingakuUtiwake2.Text = vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "内" & vbCrLf & vbCrLf & "訳"
        '
        'txtSaigaiKessonKingaku
        '
        Me.txtSaigaiKessonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKessonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaigaiKessonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSaigaiKessonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaigaiKessonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKessonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiKessonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiKessonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiKessonKingaku.Location = New System.Drawing.Point(238, 72)
        Me.txtSaigaiKessonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaigaiKessonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaigaiKessonKingaku.Name = "txtSaigaiKessonKingaku"
        Me.txtSaigaiKessonKingaku.ReadOnly = True
        Me.txtSaigaiKessonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSaigaiKessonKingaku.Size = New System.Drawing.Size(130, 20)
        Me.txtSaigaiKessonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKessonKingaku.TabIndex = 0
        Me.txtSaigaiKessonKingaku.TabStop = False
        Me.txtSaigaiKessonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSaigaiKessonKingaku.Value = Nothing
        '
        'lblEn1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance3
        Me.lblEn1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(364, 44)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(20, 18)
        Me.lblEn1.TabIndex = 66
        Me.lblEn1.Text = "円"
        Me.lblEn1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKurimodoshiKessonKingaku4
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKessonKingaku4.Appearance = Appearance4
        Me.lblKurimodoshiKessonKingaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKurimodoshiKessonKingaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKurimodoshiKessonKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKessonKingaku4.Location = New System.Drawing.Point(681, 76)
        Me.lblKurimodoshiKessonKingaku4.Name = "lblKurimodoshiKessonKingaku4"
        Me.lblKurimodoshiKessonKingaku4.Size = New System.Drawing.Size(27, 19)
        Me.lblKurimodoshiKessonKingaku4.TabIndex = 64
        Me.lblKurimodoshiKessonKingaku4.Text = "(3)"
        Me.lblKurimodoshiKessonKingaku4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSaigaiKessonKingaku3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSaigaiKessonKingaku3.Appearance = Appearance5
        Me.lblSaigaiKessonKingaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiKessonKingaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiKessonKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiKessonKingaku3.Location = New System.Drawing.Point(199, 72)
        Me.lblSaigaiKessonKingaku3.Name = "lblSaigaiKessonKingaku3"
        Me.lblSaigaiKessonKingaku3.Size = New System.Drawing.Size(27, 19)
        Me.lblSaigaiKessonKingaku3.TabIndex = 62
        Me.lblSaigaiKessonKingaku3.Text = "(1)"
        Me.lblSaigaiKessonKingaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKampuNendoKurimodoshiKingaku3
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKampuNendoKurimodoshiKingaku3.Appearance = Appearance22
        Me.lblKampuNendoKurimodoshiKingaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKampuNendoKurimodoshiKingaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKampuNendoKurimodoshiKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuNendoKurimodoshiKingaku3.Location = New System.Drawing.Point(198, 154)
        Me.lblKampuNendoKurimodoshiKingaku3.Name = "lblKampuNendoKurimodoshiKingaku3"
        Me.lblKampuNendoKurimodoshiKingaku3.Size = New System.Drawing.Size(28, 18)
        Me.lblKampuNendoKurimodoshiKingaku3.TabIndex = 61
        Me.lblKampuNendoKurimodoshiKingaku3.Text = "(2)"
        Me.lblKampuNendoKurimodoshiKingaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtKurimodoshiKessonKingaku2
        '
        Me.txtKurimodoshiKessonKingaku2.BackColor = System.Drawing.Color.White
        Me.txtKurimodoshiKessonKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurimodoshiKessonKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKurimodoshiKessonKingaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKurimodoshiKessonKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiKessonKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurimodoshiKessonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurimodoshiKessonKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKurimodoshiKessonKingaku2.Location = New System.Drawing.Point(628, 167)
        Me.txtKurimodoshiKessonKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurimodoshiKessonKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurimodoshiKessonKingaku2.Name = "txtKurimodoshiKessonKingaku2"
        Me.txtKurimodoshiKessonKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKurimodoshiKessonKingaku2.Size = New System.Drawing.Size(130, 20)
        Me.txtKurimodoshiKessonKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKurimodoshiKessonKingaku2.TabIndex = 5
        Me.txtKurimodoshiKessonKingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurimodoshiKessonKingaku2.Value = Nothing
        '
        'lblSaigaiKessonMeisai
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSaigaiKessonMeisai.Appearance = Appearance9
        Me.lblSaigaiKessonMeisai.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiKessonMeisai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiKessonMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiKessonMeisai.JustifyFull = True
        Me.lblSaigaiKessonMeisai.Location = New System.Drawing.Point(3, 5)
        Me.lblSaigaiKessonMeisai.Name = "lblSaigaiKessonMeisai"
        Me.lblSaigaiKessonMeisai.Size = New System.Drawing.Size(769, 34)
        Me.lblSaigaiKessonMeisai.TabIndex = 31
        Me.lblSaigaiKessonMeisai.Text = "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　災害損失欠損金額及び還付所得事業年度に繰り戻す金額の明細書　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Me.lblSaigaiKessonMeisai.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 123)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(384, 1)
        Me.JalnorexLine16.TabIndex = 56
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(2, 41)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(770, 1)
        Me.JalnorexLine14.TabIndex = 45
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 206)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(773, 2)
        Me.JalnorexLine10.TabIndex = 54
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.LineWidth = 2
        Me.JalnorexLine23.Location = New System.Drawing.Point(772, 1)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(2, 207)
        Me.JalnorexLine23.TabIndex = 43
        Me.JalnorexLine23.TabStop = False
        '
        'txtKampuNendoKurimodoshiKingaku
        '
        Me.txtKampuNendoKurimodoshiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuNendoKurimodoshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKampuNendoKurimodoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKampuNendoKurimodoshiKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKampuNendoKurimodoshiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuNendoKurimodoshiKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKampuNendoKurimodoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKampuNendoKurimodoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuNendoKurimodoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuNendoKurimodoshiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKampuNendoKurimodoshiKingaku.Location = New System.Drawing.Point(238, 154)
        Me.txtKampuNendoKurimodoshiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKampuNendoKurimodoshiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKampuNendoKurimodoshiKingaku.Name = "txtKampuNendoKurimodoshiKingaku"
        Me.txtKampuNendoKurimodoshiKingaku.ReadOnly = True
        Me.txtKampuNendoKurimodoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuNendoKurimodoshiKingaku.Size = New System.Drawing.Size(130, 20)
        Me.txtKampuNendoKurimodoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Outside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuNendoKurimodoshiKingaku.TabIndex = 0
        Me.txtKampuNendoKurimodoshiKingaku.TabStop = False
        Me.txtKampuNendoKurimodoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKampuNendoKurimodoshiKingaku.Value = Nothing
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 205)
        Me.JalnorexLine11.TabIndex = 34
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(772, 2)
        Me.JalnorexLine1.TabIndex = 44
        Me.JalnorexLine1.TabStop = False
        '
        'lblFrmTitle
        '
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrmTitle.Location = New System.Drawing.Point(10, 10)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(235, 16)
        Me.lblFrmTitle.TabIndex = 89
        Me.lblFrmTitle.Text = "災害損失欠損金額に関する明細書"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance32.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance32
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(9, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 91
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(721, 74)
        Me.lblKoteiGuide.TabIndex = 1
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'frmHtsSaigaiKesson
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlSaigaiKessonMeisai1)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Name = "frmHtsSaigaiKesson"
        Me.ReportClassName = New String() {"HtsSaigaiKessonEdit"}
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlSaigaiKessonMeisai1, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.pnlSaigaiKessonMeisai1.ResumeLayout(False)
        CType(Me.txtKurimodoshiKessonKingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaigaiKessonKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurimodoshiKessonKingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKampuNendoKurimodoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlSaigaiKessonMeisai1 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKampuNendoKurimodoshiKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKampuNendoKurimodoshiKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblEn2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKurimodoshiKessonKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurimodoshiKessonKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurimodoshiKessonKingaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKurimodoshiKampuNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKampuNendoKurimodoshiKingakuUtiwake1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKampuNendoKurimodoshiKingakuUtiwake2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtSaigaiKessonKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblEn1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiKessonKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKurimodoshiKessonKingaku1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKurimodoshiKessonKingaku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiKessonKingaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKampuNendoKurimodoshiKingaku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKurimodoshiKessonKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblSaigaiKessonMeisai As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine16 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtKampuNendoKurimodoshiKingaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblFrmTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtKurimodoshiKampuNendo2To As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKurimodoshiKampuNendo2From As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKurimodoshiKampuNendo1To As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents txtKurimodoshiKampuNendo1From As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
    Friend WithEvents lblKurimodoshiKampuNendo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurimodoshiKampuNendo1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
End Class
