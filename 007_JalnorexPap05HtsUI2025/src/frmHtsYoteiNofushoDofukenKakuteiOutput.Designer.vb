Partial Class frmHtsYoteiNofushoDofukenKakuteiOutput
    Inherits Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsYoteiNofushoDofukenKakuteiOutput))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.WorkBook1 = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtTodohuken = New GrapeCity.Win.ElTabelle.Sheet()
        Me.JalnorexPanel4 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optShishaHonsha = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optShisha = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optHonshaJigyosho = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optHonshaNozeichi = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShozaichi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexPanel3 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optA4Mishin = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optA4 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLabel2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblYoshi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTodohukenSelect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.WorkBook1.SuspendLayout()
        CType(Me.shtTodohuken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel4.SuspendLayout()
        Me.JalnorexPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 54)
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 481)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 512)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 171)
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "都道府県"
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'WorkBook1
        '
        Me.WorkBook1.AllowTabsResize = False
        Me.WorkBook1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.WorkBook1.Controls.Add(Me.shtTodohuken)
        Me.WorkBook1.Location = New System.Drawing.Point(512, 144)
        Me.WorkBook1.Name = "WorkBook1"
        Me.WorkBook1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WorkBook1.ShowTabs = False
        Me.WorkBook1.Size = New System.Drawing.Size(331, 472)
        Me.WorkBook1.TabFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WorkBook1.TabIndex = 15
        '
        'shtTodohuken
        '
        Me.shtTodohuken.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtTodohuken.Data = CType(resources.GetObject("shtTodohuken.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTodohuken.Location = New System.Drawing.Point(2, 2)
        Me.shtTodohuken.Name = "shtTodohuken"
        Me.shtTodohuken.Size = New System.Drawing.Size(310, 468)
        Me.shtTodohuken.TabIndex = 0
        Me.shtTodohuken.TabStop = False
        '
        'JalnorexPanel4
        '
        Me.JalnorexPanel4.Controls.Add(Me.optShishaHonsha)
        Me.JalnorexPanel4.Controls.Add(Me.optShisha)
        Me.JalnorexPanel4.Controls.Add(Me.optHonshaJigyosho)
        Me.JalnorexPanel4.Controls.Add(Me.optHonshaNozeichi)
        Me.JalnorexPanel4.Controls.Add(Me.JalnorexLabel1)
        Me.JalnorexPanel4.Controls.Add(Me.lblShozaichi)
        Me.JalnorexPanel4.Location = New System.Drawing.Point(5, 264)
        Me.JalnorexPanel4.Name = "JalnorexPanel4"
        Me.JalnorexPanel4.Size = New System.Drawing.Size(480, 119)
        Me.JalnorexPanel4.TabIndex = 22
        '
        'optShishaHonsha
        '
        Me.optShishaHonsha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.optShishaHonsha.Location = New System.Drawing.Point(132, 89)
        Me.optShishaHonsha.Name = "optShishaHonsha"
        Me.optShishaHonsha.Size = New System.Drawing.Size(222, 24)
        Me.optShishaHonsha.TabIndex = 5
        Me.optShishaHonsha.Text = "支社＋本社（事業所情報）"
        '
        'optShisha
        '
        Me.optShisha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.optShisha.Location = New System.Drawing.Point(132, 61)
        Me.optShisha.Name = "optShisha"
        Me.optShisha.Size = New System.Drawing.Size(220, 24)
        Me.optShisha.TabIndex = 4
        Me.optShisha.Text = "支社"
        '
        'optHonshaJigyosho
        '
        Me.optHonshaJigyosho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.optHonshaJigyosho.Location = New System.Drawing.Point(132, 32)
        Me.optHonshaJigyosho.Name = "optHonshaJigyosho"
        Me.optHonshaJigyosho.Size = New System.Drawing.Size(220, 24)
        Me.optHonshaJigyosho.TabIndex = 3
        Me.optHonshaJigyosho.Text = "本社（事業所情報）"
        '
        'optHonshaNozeichi
        '
        Me.optHonshaNozeichi.Checked = True
        Me.optHonshaNozeichi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.optHonshaNozeichi.Location = New System.Drawing.Point(132, 3)
        Me.optHonshaNozeichi.Name = "optHonshaNozeichi"
        Me.optHonshaNozeichi.Size = New System.Drawing.Size(196, 24)
        Me.optHonshaNozeichi.TabIndex = 2
        Me.optHonshaNozeichi.TabStop = True
        Me.optHonshaNozeichi.Text = "本社（法人税納税地）"
        '
        'JalnorexLabel1
        '
        Appearance1.TextHAlignAsString = "Center"
        Me.JalnorexLabel1.Appearance = Appearance1
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(122, 5)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(7, 16)
        Me.JalnorexLabel1.TabIndex = 1
        Me.JalnorexLabel1.Text = "："
        '
        'lblShozaichi
        '
        Me.lblShozaichi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShozaichi.JustifyFull = True
        Me.lblShozaichi.Location = New System.Drawing.Point(4, 5)
        Me.lblShozaichi.Name = "lblShozaichi"
        Me.lblShozaichi.Size = New System.Drawing.Size(117, 16)
        Me.lblShozaichi.TabIndex = 0
        Me.lblShozaichi.Text = "出力所在地"
        '
        'JalnorexPanel3
        '
        Me.JalnorexPanel3.Controls.Add(Me.optA4Mishin)
        Me.JalnorexPanel3.Controls.Add(Me.optA4)
        Me.JalnorexPanel3.Controls.Add(Me.JalnorexLabel2)
        Me.JalnorexPanel3.Controls.Add(Me.lblYoshi)
        Me.JalnorexPanel3.Location = New System.Drawing.Point(5, 200)
        Me.JalnorexPanel3.Name = "JalnorexPanel3"
        Me.JalnorexPanel3.Size = New System.Drawing.Size(480, 63)
        Me.JalnorexPanel3.TabIndex = 21
        '
        'optA4Mishin
        '
        Me.optA4Mishin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.optA4Mishin.Location = New System.Drawing.Point(132, 32)
        Me.optA4Mishin.Name = "optA4Mishin"
        Me.optA4Mishin.Size = New System.Drawing.Size(220, 24)
        Me.optA4Mishin.TabIndex = 3
        Me.optA4Mishin.Text = "A4白紙（ミシン目入り）"
        '
        'optA4
        '
        Me.optA4.Checked = True
        Me.optA4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.optA4.Location = New System.Drawing.Point(132, 3)
        Me.optA4.Name = "optA4"
        Me.optA4.Size = New System.Drawing.Size(104, 24)
        Me.optA4.TabIndex = 2
        Me.optA4.TabStop = True
        Me.optA4.Text = "A4白紙"
        '
        'JalnorexLabel2
        '
        Appearance2.TextHAlignAsString = "Center"
        Me.JalnorexLabel2.Appearance = Appearance2
        Me.JalnorexLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.Location = New System.Drawing.Point(122, 5)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(7, 16)
        Me.JalnorexLabel2.TabIndex = 1
        Me.JalnorexLabel2.Text = "："
        '
        'lblYoshi
        '
        Me.lblYoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoshi.JustifyFull = True
        Me.lblYoshi.Location = New System.Drawing.Point(4, 5)
        Me.lblYoshi.Name = "lblYoshi"
        Me.lblYoshi.Size = New System.Drawing.Size(117, 16)
        Me.lblYoshi.TabIndex = 0
        Me.lblYoshi.Text = "出力用紙"
        '
        'lblTodohukenSelect
        '
        Me.lblTodohukenSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodohukenSelect.Location = New System.Drawing.Point(12, 578)
        Me.lblTodohukenSelect.Name = "lblTodohukenSelect"
        Me.lblTodohukenSelect.Size = New System.Drawing.Size(358, 40)
        Me.lblTodohukenSelect.TabIndex = 23
        Me.lblTodohukenSelect.Text = "※出力不要な都道府県が表示されている場合は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　[Ｆ６：都道府県]で選択し直してください。"
        '
        'frmHtsYoteiNofushoDofukenKakuteiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblTodohukenSelect)
        Me.Controls.Add(Me.JalnorexPanel4)
        Me.Controls.Add(Me.JalnorexPanel3)
        Me.Controls.Add(Me.WorkBook1)
        Me.Name = "frmHtsYoteiNofushoDofukenKakuteiOutput"
        Me.OutputOrderDirection = Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "法人道府県民税・事業税納付書（予定申告用）"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.WorkBook1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel3, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel4, 0)
        Me.Controls.SetChildIndex(Me.lblTodohukenSelect, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.WorkBook1.ResumeLayout(False)
        CType(Me.shtTodohuken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel4.ResumeLayout(False)
        Me.JalnorexPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WorkBook1 As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtTodohuken As GrapeCity.Win.ElTabelle.Sheet
    Friend WithEvents JalnorexPanel4 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents optShisha As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHonshaJigyosho As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHonshaNozeichi As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents JalnorexLabel1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShozaichi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexPanel3 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents optA4Mishin As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optA4 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents JalnorexLabel2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTodohukenSelect As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Private WithEvents optShishaHonsha As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblYoshi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
