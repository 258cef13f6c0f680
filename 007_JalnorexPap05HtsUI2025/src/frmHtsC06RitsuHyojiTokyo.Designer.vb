<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsC06RitsuHyojiTokyo
    Inherits frmHtsChihozeiZeritsuHyojiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblZeiritsuTokubetsukuKintoJoken As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitleZeiritsuTokubetsukuKinto As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitleZeiritsuKenHojin As Framework.UI.JalnorexLabel
    Friend WithEvents shtZeiritsuGaikeiGai As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents shtZeiritsuGaikei As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblTitleZeiritsuGaikei As Framework.UI.JalnorexLabel
    Friend WithEvents lblTitleZeiritsuGaikeiGai As Framework.UI.JalnorexLabel
    Friend WithEvents shtZeiritsuKenHojin As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents shtZeiritsuTokubetsukuKinto As Framework.UI.JalnorexMultiRowSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06RitsuHyojiTokyo))
        Dim SheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim SheetToolTipDataCollection5 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim SheetToolTipDataCollection6 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Me.lblZeiritsuTokubetsukuKintoJoken = New Framework.UI.JalnorexLabel
        Me.lblTitleZeiritsuTokubetsukuKinto = New Framework.UI.JalnorexLabel
        Me.lblTitleZeiritsuKenHojin = New Framework.UI.JalnorexLabel
        Me.shtZeiritsuGaikeiGai = New Framework.UI.JalnorexMultiRowSheetEx
        Me.shtZeiritsuGaikei = New Framework.UI.JalnorexMultiRowSheetEx
        Me.lblTitleZeiritsuGaikei = New Framework.UI.JalnorexLabel
        Me.lblTitleZeiritsuGaikeiGai = New Framework.UI.JalnorexLabel
        Me.shtZeiritsuKenHojin = New Framework.UI.JalnorexMultiRowSheetEx
        Me.shtZeiritsuTokubetsukuKinto = New Framework.UI.JalnorexMultiRowSheetEx
        CType(Me.shtZeiritsuGaikeiGai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtZeiritsuGaikei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtZeiritsuKenHojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtZeiritsuTokubetsukuKinto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Text = "都道府県　税率表示"
        '
        'lblShikuchosonName
        '
        Me.lblShikuchosonName.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(984, 775)
        '
        'lblZeiritsuTokubetsukuKintoJoken
        '
        Me.lblZeiritsuTokubetsukuKintoJoken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuTokubetsukuKintoJoken.Location = New System.Drawing.Point(726, 318)
        Me.lblZeiritsuTokubetsukuKintoJoken.Name = "lblZeiritsuTokubetsukuKintoJoken"
        Me.lblZeiritsuTokubetsukuKintoJoken.Size = New System.Drawing.Size(332, 80)
        Me.lblZeiritsuTokubetsukuKintoJoken.TabIndex = 6
        Me.lblZeiritsuTokubetsukuKintoJoken.Text = "①資本金等の額が1,000万円以下、公益法人等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②資本金等の額が1,000万円超～1億円以下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③資本金等の額が1億円超～10億円以下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "④資本金等の額が1" & _
            "0億円超～50億円以下" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑤資本金等の額が50億円超" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblTitleZeiritsuTokubetsukuKinto
        '
        Me.lblTitleZeiritsuTokubetsukuKinto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleZeiritsuTokubetsukuKinto.Location = New System.Drawing.Point(22, 215)
        Me.lblTitleZeiritsuTokubetsukuKinto.Name = "lblTitleZeiritsuTokubetsukuKinto"
        Me.lblTitleZeiritsuTokubetsukuKinto.Size = New System.Drawing.Size(111, 18)
        Me.lblTitleZeiritsuTokubetsukuKinto.TabIndex = 4
        Me.lblTitleZeiritsuTokubetsukuKinto.Text = "均等割"
        '
        'lblTitleZeiritsuKenHojin
        '
        Me.lblTitleZeiritsuKenHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleZeiritsuKenHojin.Location = New System.Drawing.Point(21, 70)
        Me.lblTitleZeiritsuKenHojin.Name = "lblTitleZeiritsuKenHojin"
        Me.lblTitleZeiritsuKenHojin.Size = New System.Drawing.Size(111, 18)
        Me.lblTitleZeiritsuKenHojin.TabIndex = 2
        Me.lblTitleZeiritsuKenHojin.Text = "法人税割"
        '
        'shtZeiritsuGaikeiGai
        '
        Me.shtZeiritsuGaikeiGai.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuGaikeiGai.ColumnHeaders.Highlight = False
        Me.shtZeiritsuGaikeiGai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtZeiritsuGaikeiGai.Data = CType(resources.GetObject("shtZeiritsuGaikeiGai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtZeiritsuGaikeiGai.EditType = GrapeCity.Win.ElTabelle.EditType.Protected
        Me.shtZeiritsuGaikeiGai.ExitOnArrows = True
        Me.shtZeiritsuGaikeiGai.KeepHighlighted = False
        Me.shtZeiritsuGaikeiGai.Location = New System.Drawing.Point(22, 453)
        Me.shtZeiritsuGaikeiGai.Name = "shtZeiritsuGaikeiGai"
        Me.shtZeiritsuGaikeiGai.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuGaikeiGai.RowHeaders.Highlight = False
        Me.shtZeiritsuGaikeiGai.Size = New System.Drawing.Size(1038, 174)
        Me.shtZeiritsuGaikeiGai.TabIndex = 8
        Me.shtZeiritsuGaikeiGai.TabStop = False
        Me.shtZeiritsuGaikeiGai.Text = "JalnorexMultiRowSheetEx1"
        Me.shtZeiritsuGaikeiGai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtZeiritsuGaikei
        '
        Me.shtZeiritsuGaikei.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuGaikei.ColumnHeaders.Highlight = False
        Me.shtZeiritsuGaikei.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtZeiritsuGaikei.Data = CType(resources.GetObject("shtZeiritsuGaikei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtZeiritsuGaikei.EditType = GrapeCity.Win.ElTabelle.EditType.Protected
        Me.shtZeiritsuGaikei.ExitOnArrows = True
        Me.shtZeiritsuGaikei.KeepHighlighted = False
        Me.shtZeiritsuGaikei.Location = New System.Drawing.Point(22, 654)
        Me.shtZeiritsuGaikei.MaxMRows = 1
        Me.shtZeiritsuGaikei.Name = "shtZeiritsuGaikei"
        Me.shtZeiritsuGaikei.RowFooters.MaxMFooters = 1
        Me.shtZeiritsuGaikei.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuGaikei.RowHeaders.Highlight = False
        Me.shtZeiritsuGaikei.RowHeaders.MaxMHeaders = 1
        Me.shtZeiritsuGaikei.Size = New System.Drawing.Size(988, 115)
        Me.shtZeiritsuGaikei.TabIndex = 10
        Me.shtZeiritsuGaikei.TabStop = False
        Me.shtZeiritsuGaikei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTitleZeiritsuGaikei
        '
        Me.lblTitleZeiritsuGaikei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleZeiritsuGaikei.Location = New System.Drawing.Point(21, 634)
        Me.lblTitleZeiritsuGaikei.Name = "lblTitleZeiritsuGaikei"
        Me.lblTitleZeiritsuGaikei.Size = New System.Drawing.Size(240, 18)
        Me.lblTitleZeiritsuGaikei.TabIndex = 9
        Me.lblTitleZeiritsuGaikei.Text = "事業税　外形標準課税対象"
        '
        'lblTitleZeiritsuGaikeiGai
        '
        Me.lblTitleZeiritsuGaikeiGai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleZeiritsuGaikeiGai.Location = New System.Drawing.Point(21, 434)
        Me.lblTitleZeiritsuGaikeiGai.Name = "lblTitleZeiritsuGaikeiGai"
        Me.lblTitleZeiritsuGaikeiGai.Size = New System.Drawing.Size(240, 18)
        Me.lblTitleZeiritsuGaikeiGai.TabIndex = 7
        Me.lblTitleZeiritsuGaikeiGai.Text = "事業税　外形標準課税以外"
        '
        'shtZeiritsuKenHojin
        '
        Me.shtZeiritsuKenHojin.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuKenHojin.ColumnHeaders.Highlight = False
        Me.shtZeiritsuKenHojin.CustomToolTipInfo = SheetToolTipDataCollection5
        Me.shtZeiritsuKenHojin.Data = CType(resources.GetObject("shtZeiritsuKenHojin.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtZeiritsuKenHojin.EditType = GrapeCity.Win.ElTabelle.EditType.Protected
        Me.shtZeiritsuKenHojin.ExitOnArrows = True
        Me.shtZeiritsuKenHojin.KeepHighlighted = False
        Me.shtZeiritsuKenHojin.Location = New System.Drawing.Point(22, 90)
        Me.shtZeiritsuKenHojin.MaxMRows = 0
        Me.shtZeiritsuKenHojin.Name = "shtZeiritsuKenHojin"
        Me.shtZeiritsuKenHojin.RowFooters.MaxMFooters = 0
        Me.shtZeiritsuKenHojin.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuKenHojin.RowHeaders.Highlight = False
        Me.shtZeiritsuKenHojin.RowHeaders.MaxMHeaders = 0
        Me.shtZeiritsuKenHojin.Size = New System.Drawing.Size(634, 120)
        Me.shtZeiritsuKenHojin.TabIndex = 3
        Me.shtZeiritsuKenHojin.TabStop = False
        Me.shtZeiritsuKenHojin.Text = "JalnorexMultiRowSheetEx3"
        Me.shtZeiritsuKenHojin.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtZeiritsuTokubetsukuKinto
        '
        Me.shtZeiritsuTokubetsukuKinto.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuTokubetsukuKinto.ColumnHeaders.Highlight = False
        Me.shtZeiritsuTokubetsukuKinto.CustomToolTipInfo = SheetToolTipDataCollection6
        Me.shtZeiritsuTokubetsukuKinto.Data = CType(resources.GetObject("shtZeiritsuTokubetsukuKinto.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtZeiritsuTokubetsukuKinto.EditType = GrapeCity.Win.ElTabelle.EditType.Protected
        Me.shtZeiritsuTokubetsukuKinto.ExitOnArrows = True
        Me.shtZeiritsuTokubetsukuKinto.KeepHighlighted = False
        Me.shtZeiritsuTokubetsukuKinto.Location = New System.Drawing.Point(22, 234)
        Me.shtZeiritsuTokubetsukuKinto.MaxMRows = 0
        Me.shtZeiritsuTokubetsukuKinto.Name = "shtZeiritsuTokubetsukuKinto"
        Me.shtZeiritsuTokubetsukuKinto.RowFooters.MaxMFooters = 0
        Me.shtZeiritsuTokubetsukuKinto.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtZeiritsuTokubetsukuKinto.RowHeaders.Highlight = False
        Me.shtZeiritsuTokubetsukuKinto.RowHeaders.MaxMHeaders = 0
        Me.shtZeiritsuTokubetsukuKinto.Size = New System.Drawing.Size(698, 193)
        Me.shtZeiritsuTokubetsukuKinto.TabIndex = 5
        Me.shtZeiritsuTokubetsukuKinto.TabStop = False
        Me.shtZeiritsuTokubetsukuKinto.Text = "JalnorexMultiRowSheetEx4"
        Me.shtZeiritsuTokubetsukuKinto.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmHtsC06RitsuHyojiTokyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1084, 812)
        Me.Controls.Add(Me.shtZeiritsuTokubetsukuKinto)
        Me.Controls.Add(Me.shtZeiritsuKenHojin)
        Me.Controls.Add(Me.lblTitleZeiritsuGaikeiGai)
        Me.Controls.Add(Me.lblTitleZeiritsuGaikei)
        Me.Controls.Add(Me.shtZeiritsuGaikei)
        Me.Controls.Add(Me.shtZeiritsuGaikeiGai)
        Me.Controls.Add(Me.lblZeiritsuTokubetsukuKintoJoken)
        Me.Controls.Add(Me.lblTitleZeiritsuKenHojin)
        Me.Controls.Add(Me.lblTitleZeiritsuTokubetsukuKinto)
        Me.FormID = "frmHtsC06RitsuHyojiTokyo"
        Me.HelpID = "frmHtsC06RitsuHyojiTokyo"
        Me.Name = "frmHtsC06RitsuHyojiTokyo"
        Me.Text = "第六号様式　地方税税率表示"
        Me.Controls.SetChildIndex(Me.lblTodofukenName, 0)
        Me.Controls.SetChildIndex(Me.lblShikuchosonName, 0)
        Me.Controls.SetChildIndex(Me.lblTitleZeiritsuTokubetsukuKinto, 0)
        Me.Controls.SetChildIndex(Me.lblTitleZeiritsuKenHojin, 0)
        Me.Controls.SetChildIndex(Me.lblZeiritsuTokubetsukuKintoJoken, 0)
        Me.Controls.SetChildIndex(Me.shtZeiritsuGaikeiGai, 0)
        Me.Controls.SetChildIndex(Me.shtZeiritsuGaikei, 0)
        Me.Controls.SetChildIndex(Me.lblTitleZeiritsuGaikei, 0)
        Me.Controls.SetChildIndex(Me.lblTitleZeiritsuGaikeiGai, 0)
        Me.Controls.SetChildIndex(Me.shtZeiritsuKenHojin, 0)
        Me.Controls.SetChildIndex(Me.shtZeiritsuTokubetsukuKinto, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.shtZeiritsuGaikeiGai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtZeiritsuGaikei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtZeiritsuKenHojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtZeiritsuTokubetsukuKinto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
