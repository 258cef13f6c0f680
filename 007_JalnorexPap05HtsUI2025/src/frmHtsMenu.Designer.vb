<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersion("11.4.2")> _
Partial Class frmHtsMenu
    Inherits Jalnorex.Pap05.Framework.UI.MenuBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsMenu))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.picTitle = New Jalnorex.Pap05.Framework.UI.JalnorexPictureBox()
        Me.lblHtsBasicInfo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbHtsBasicInfo = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsJigyoshoInfoEntry = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsJigyoshoInfoInyo = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsBasicInfo = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.lblHtsDataInput = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbHtsDataInyo = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsZaiInyoEpap = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsGskInyo = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.lblHtsOutput = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbHtsDataInput = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsWordProcessorInput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsTekiyogakumeisaiInput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsNoufuListInput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsShinkokushoInput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.gpbHtsYoteiShinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsYoteiShinkokuOutput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsYoteiShinkokuInput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.lblHtsNoufushoOutput = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbHtsOutput = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsTekiyogakumeisaiOutput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsNoufuListOutput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsShinkokushoChihoOutput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsShinkokushoHojinOutput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsOCROutput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.lblHtsTokubetsuShori = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHtsYoteiShinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHtsDataInyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbHtsNoufushoOutput_ = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsNofushoOutput = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.gpbHtsTokubetsuShori = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsTyukankakuteiiko = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsShuseiShinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.JalnorexPanel1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.picKaiseiInfo = New Jalnorex.Pap05.Framework.UI.JalnorexPictureBox()
        Me.UclHtsHeader3 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader()
        Me.lblSystemVersion = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.imgSystemLogo = New Jalnorex.Pap05.Framework.UI.JalnorexPictureBox()
        Me.JalnorexQuickHelp = New Jalnorex.Pap05.Framework.UI.JalnorexQuickHelp()
        Me.uclDssMenu = New Jalnorex.Pap05.Framework.UI.JalnorexDssMenu()
        Me.lblHtsExportImport = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbHtsExportImport = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.btnHtsExcelImport = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        Me.btnHtsExcelExport = New Jalnorex.Pap05.Framework.UI.JalnorexMenuButton()
        CType(Me.gpbHtsBasicInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHtsBasicInfo.SuspendLayout()
        CType(Me.gpbHtsDataInyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHtsDataInyo.SuspendLayout()
        CType(Me.gpbHtsDataInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHtsDataInput.SuspendLayout()
        CType(Me.gpbHtsYoteiShinkoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHtsYoteiShinkoku.SuspendLayout()
        CType(Me.gpbHtsOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHtsOutput.SuspendLayout()
        CType(Me.gpbHtsNoufushoOutput_, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHtsNoufushoOutput_.SuspendLayout()
        CType(Me.gpbHtsTokubetsuShori, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHtsTokubetsuShori.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.gpbHtsExportImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHtsExportImport.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnChangeKomon = True
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'picTitle
        '
        Me.picTitle.BackColor = System.Drawing.Color.Transparent
        Me.picTitle.BorderShadowColor = System.Drawing.Color.Empty
        Me.picTitle.Image = CType(resources.GetObject("picTitle.Image"), Object)
        Me.picTitle.ImageTransparentColor = System.Drawing.Color.White
        Me.picTitle.Location = New System.Drawing.Point(320, 16)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(400, 35)
        Me.picTitle.TabIndex = 7
        '
        'lblHtsBasicInfo
        '
        Appearance1.ImageBackground = CType(resources.GetObject("Appearance1.ImageBackground"), System.Drawing.Image)
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHtsBasicInfo.Appearance = Appearance1
        Me.lblHtsBasicInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHtsBasicInfo.Location = New System.Drawing.Point(48, 120)
        Me.lblHtsBasicInfo.Name = "lblHtsBasicInfo"
        Me.lblHtsBasicInfo.Size = New System.Drawing.Size(280, 38)
        Me.lblHtsBasicInfo.TabIndex = 0
        Me.lblHtsBasicInfo.Text = "事前準備処理"
        '
        'gpbHtsBasicInfo
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbHtsBasicInfo.ContentAreaAppearance = Appearance2
        Me.gpbHtsBasicInfo.Controls.Add(Me.btnHtsJigyoshoInfoEntry)
        Me.gpbHtsBasicInfo.Controls.Add(Me.btnHtsJigyoshoInfoInyo)
        Me.gpbHtsBasicInfo.Controls.Add(Me.btnHtsBasicInfo)
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbHtsBasicInfo.HeaderAppearance = Appearance6
        Me.gpbHtsBasicInfo.Location = New System.Drawing.Point(48, 144)
        Me.gpbHtsBasicInfo.Name = "gpbHtsBasicInfo"
        Me.gpbHtsBasicInfo.Size = New System.Drawing.Size(280, 152)
        Me.gpbHtsBasicInfo.TabIndex = 1
        '
        'btnHtsJigyoshoInfoEntry
        '
        Appearance3.ImageBackground = CType(resources.GetObject("Appearance3.ImageBackground"), System.Drawing.Image)
        Appearance3.TextHAlignAsString = "Left"
        Me.btnHtsJigyoshoInfoEntry.Appearance = Appearance3
        Me.btnHtsJigyoshoInfoEntry.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsJigyoshoInfoEntry.ExecuteEnterClick = False
        Me.btnHtsJigyoshoInfoEntry.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsJigyoshoInfoEntry.FormID = "frmHtsJigyoshoInfoEntry"
        Me.btnHtsJigyoshoInfoEntry.Location = New System.Drawing.Point(8, 76)
        Me.btnHtsJigyoshoInfoEntry.MenuNumber = "03"
        Me.btnHtsJigyoshoInfoEntry.Name = "btnHtsJigyoshoInfoEntry"
        Me.btnHtsJigyoshoInfoEntry.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsJigyoshoInfoEntry.TabIndex = 3
        Me.btnHtsJigyoshoInfoEntry.Text = " 03 事業所情報登録・訂正"
        Me.btnHtsJigyoshoInfoEntry.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsJigyoshoInfoInyo
        '
        Appearance4.ImageBackground = CType(resources.GetObject("Appearance4.ImageBackground"), System.Drawing.Image)
        Appearance4.TextHAlignAsString = "Left"
        Me.btnHtsJigyoshoInfoInyo.Appearance = Appearance4
        Me.btnHtsJigyoshoInfoInyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsJigyoshoInfoInyo.ExecuteEnterClick = False
        Me.btnHtsJigyoshoInfoInyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsJigyoshoInfoInyo.FormID = "frmHtsJigyoshoInfoInyo"
        Me.btnHtsJigyoshoInfoInyo.Location = New System.Drawing.Point(8, 48)
        Me.btnHtsJigyoshoInfoInyo.MenuNumber = "02"
        Me.btnHtsJigyoshoInfoInyo.Name = "btnHtsJigyoshoInfoInyo"
        Me.btnHtsJigyoshoInfoInyo.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsJigyoshoInfoInyo.TabIndex = 2
        Me.btnHtsJigyoshoInfoInyo.Text = " 02 事業所情報一括引用"
        Me.btnHtsJigyoshoInfoInyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsBasicInfo
        '
        Appearance5.ImageBackground = CType(resources.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance5.TextHAlignAsString = "Left"
        Me.btnHtsBasicInfo.Appearance = Appearance5
        Me.btnHtsBasicInfo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsBasicInfo.ExecuteEnterClick = False
        Me.btnHtsBasicInfo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsBasicInfo.FormID = "frmHtsBasicInfo"
        Me.btnHtsBasicInfo.Location = New System.Drawing.Point(8, 20)
        Me.btnHtsBasicInfo.MenuNumber = "01"
        Me.btnHtsBasicInfo.Name = "btnHtsBasicInfo"
        Me.btnHtsBasicInfo.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsBasicInfo.TabIndex = 1
        Me.btnHtsBasicInfo.Text = " 01 基本情報登録・訂正"
        Me.btnHtsBasicInfo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHtsDataInput
        '
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"), System.Drawing.Image)
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHtsDataInput.Appearance = Appearance7
        Me.lblHtsDataInput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHtsDataInput.Location = New System.Drawing.Point(368, 120)
        Me.lblHtsDataInput.Name = "lblHtsDataInput"
        Me.lblHtsDataInput.Size = New System.Drawing.Size(280, 38)
        Me.lblHtsDataInput.TabIndex = 0
        Me.lblHtsDataInput.Text = "データ入力処理"
        '
        'gpbHtsDataInyo
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbHtsDataInyo.ContentAreaAppearance = Appearance8
        Me.gpbHtsDataInyo.Controls.Add(Me.btnHtsZaiInyoEpap)
        Me.gpbHtsDataInyo.Controls.Add(Me.btnHtsGskInyo)
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbHtsDataInyo.HeaderAppearance = Appearance11
        Me.gpbHtsDataInyo.Location = New System.Drawing.Point(48, 344)
        Me.gpbHtsDataInyo.Name = "gpbHtsDataInyo"
        Me.gpbHtsDataInyo.Size = New System.Drawing.Size(280, 168)
        Me.gpbHtsDataInyo.TabIndex = 2
        '
        'btnHtsZaiInyoEpap
        '
        Appearance9.ImageBackground = CType(resources.GetObject("Appearance9.ImageBackground"), System.Drawing.Image)
        Appearance9.TextHAlignAsString = "Left"
        Me.btnHtsZaiInyoEpap.Appearance = Appearance9
        Me.btnHtsZaiInyoEpap.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsZaiInyoEpap.ExecuteEnterClick = False
        Me.btnHtsZaiInyoEpap.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsZaiInyoEpap.FormID = "frmHtsZaiInyo"
        Me.btnHtsZaiInyoEpap.Location = New System.Drawing.Point(8, 12)
        Me.btnHtsZaiInyoEpap.MenuNumber = "11"
        Me.btnHtsZaiInyoEpap.Name = "btnHtsZaiInyoEpap"
        Me.btnHtsZaiInyoEpap.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsZaiInyoEpap.TabIndex = 4
        Me.btnHtsZaiInyoEpap.Text = " 11 財務会計からのデータ引用"
        Me.btnHtsZaiInyoEpap.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsGskInyo
        '
        Appearance10.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"), System.Drawing.Image)
        Appearance10.TextHAlignAsString = "Left"
        Me.btnHtsGskInyo.Appearance = Appearance10
        Me.btnHtsGskInyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsGskInyo.ExecuteEnterClick = False
        Me.btnHtsGskInyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsGskInyo.FormID = "frmHtsGskInyo"
        Me.btnHtsGskInyo.Location = New System.Drawing.Point(8, 40)
        Me.btnHtsGskInyo.MenuNumber = "12"
        Me.btnHtsGskInyo.Name = "btnHtsGskInyo"
        Me.btnHtsGskInyo.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsGskInyo.TabIndex = 5
        Me.btnHtsGskInyo.Text = " 12 減価償却システムからのデータ引用"
        Me.btnHtsGskInyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHtsOutput
        '
        Appearance12.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHtsOutput.Appearance = Appearance12
        Me.lblHtsOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHtsOutput.Location = New System.Drawing.Point(368, 312)
        Me.lblHtsOutput.Name = "lblHtsOutput"
        Me.lblHtsOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblHtsOutput.TabIndex = 0
        Me.lblHtsOutput.Text = "資料出力処理"
        '
        'gpbHtsDataInput
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbHtsDataInput.ContentAreaAppearance = Appearance13
        Me.gpbHtsDataInput.Controls.Add(Me.btnHtsWordProcessorInput)
        Me.gpbHtsDataInput.Controls.Add(Me.btnHtsTekiyogakumeisaiInput)
        Me.gpbHtsDataInput.Controls.Add(Me.btnHtsNoufuListInput)
        Me.gpbHtsDataInput.Controls.Add(Me.btnHtsShinkokushoInput)
        Appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbHtsDataInput.HeaderAppearance = Appearance18
        Me.gpbHtsDataInput.Location = New System.Drawing.Point(368, 144)
        Me.gpbHtsDataInput.Name = "gpbHtsDataInput"
        Me.gpbHtsDataInput.Size = New System.Drawing.Size(280, 152)
        Me.gpbHtsDataInput.TabIndex = 3
        '
        'btnHtsWordProcessorInput
        '
        Appearance14.ImageBackground = CType(resources.GetObject("Appearance14.ImageBackground"), System.Drawing.Image)
        Appearance14.TextHAlignAsString = "Left"
        Me.btnHtsWordProcessorInput.Appearance = Appearance14
        Me.btnHtsWordProcessorInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsWordProcessorInput.ExecuteEnterClick = False
        Me.btnHtsWordProcessorInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsWordProcessorInput.FormID = "frmHtsWordProcessorInput"
        Me.btnHtsWordProcessorInput.Location = New System.Drawing.Point(8, 105)
        Me.btnHtsWordProcessorInput.MenuNumber = "24"
        Me.btnHtsWordProcessorInput.Name = "btnHtsWordProcessorInput"
        Me.btnHtsWordProcessorInput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsWordProcessorInput.TabIndex = 10
        Me.btnHtsWordProcessorInput.Text = " 24 申告書入力（ワープロ形式）"
        Me.btnHtsWordProcessorInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsTekiyogakumeisaiInput
        '
        Appearance15.TextHAlignAsString = "Left"
        Me.btnHtsTekiyogakumeisaiInput.Appearance = Appearance15
        Me.btnHtsTekiyogakumeisaiInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsTekiyogakumeisaiInput.ExecuteEnterClick = False
        Me.btnHtsTekiyogakumeisaiInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsTekiyogakumeisaiInput.FormID = "frmHtsTekiyogakumeisaiInput"
        Me.btnHtsTekiyogakumeisaiInput.Location = New System.Drawing.Point(8, 48)
        Me.btnHtsTekiyogakumeisaiInput.MenuNumber = "22"
        Me.btnHtsTekiyogakumeisaiInput.Name = "btnHtsTekiyogakumeisaiInput"
        Me.btnHtsTekiyogakumeisaiInput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsTekiyogakumeisaiInput.TabIndex = 8
        Me.btnHtsTekiyogakumeisaiInput.Text = " 22 適用額明細書入力"
        Me.btnHtsTekiyogakumeisaiInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsNoufuListInput
        '
        Appearance16.ImageBackground = CType(resources.GetObject("Appearance16.ImageBackground"), System.Drawing.Image)
        Appearance16.TextHAlignAsString = "Left"
        Me.btnHtsNoufuListInput.Appearance = Appearance16
        Me.btnHtsNoufuListInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsNoufuListInput.ExecuteEnterClick = False
        Me.btnHtsNoufuListInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsNoufuListInput.FormID = "frmHtsNoufuListInput"
        Me.btnHtsNoufuListInput.Location = New System.Drawing.Point(8, 76)
        Me.btnHtsNoufuListInput.MenuNumber = "23"
        Me.btnHtsNoufuListInput.Name = "btnHtsNoufuListInput"
        Me.btnHtsNoufuListInput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsNoufuListInput.TabIndex = 9
        Me.btnHtsNoufuListInput.Text = " 23 納付税額一覧表入力"
        Me.btnHtsNoufuListInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsShinkokushoInput
        '
        Appearance17.ImageBackground = CType(resources.GetObject("Appearance17.ImageBackground"), System.Drawing.Image)
        Appearance17.TextHAlignAsString = "Left"
        Me.btnHtsShinkokushoInput.Appearance = Appearance17
        Me.btnHtsShinkokushoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsShinkokushoInput.ExecuteEnterClick = False
        Me.btnHtsShinkokushoInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsShinkokushoInput.FormID = "frmHtsShinkokushoInput"
        Me.btnHtsShinkokushoInput.Location = New System.Drawing.Point(8, 20)
        Me.btnHtsShinkokushoInput.MenuNumber = "21"
        Me.btnHtsShinkokushoInput.Name = "btnHtsShinkokushoInput"
        Me.btnHtsShinkokushoInput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsShinkokushoInput.TabIndex = 7
        Me.btnHtsShinkokushoInput.Text = " 21 申告書入力"
        Me.btnHtsShinkokushoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbHtsYoteiShinkoku
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbHtsYoteiShinkoku.ContentAreaAppearance = Appearance19
        Me.gpbHtsYoteiShinkoku.Controls.Add(Me.btnHtsYoteiShinkokuOutput)
        Me.gpbHtsYoteiShinkoku.Controls.Add(Me.btnHtsYoteiShinkokuInput)
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbHtsYoteiShinkoku.HeaderAppearance = Appearance22
        Me.gpbHtsYoteiShinkoku.Location = New System.Drawing.Point(688, 144)
        Me.gpbHtsYoteiShinkoku.Name = "gpbHtsYoteiShinkoku"
        Me.gpbHtsYoteiShinkoku.Size = New System.Drawing.Size(280, 84)
        Me.gpbHtsYoteiShinkoku.TabIndex = 5
        '
        'btnHtsYoteiShinkokuOutput
        '
        Appearance20.ImageBackground = CType(resources.GetObject("Appearance20.ImageBackground"), System.Drawing.Image)
        Appearance20.TextHAlignAsString = "Left"
        Me.btnHtsYoteiShinkokuOutput.Appearance = Appearance20
        Me.btnHtsYoteiShinkokuOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsYoteiShinkokuOutput.ExecuteEnterClick = False
        Me.btnHtsYoteiShinkokuOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsYoteiShinkokuOutput.FormID = "frmHtsShinkokushoYoteiOutput"
        Me.btnHtsYoteiShinkokuOutput.Location = New System.Drawing.Point(8, 48)
        Me.btnHtsYoteiShinkokuOutput.MenuNumber = "42"
        Me.btnHtsYoteiShinkokuOutput.Name = "btnHtsYoteiShinkokuOutput"
        Me.btnHtsYoteiShinkokuOutput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsYoteiShinkokuOutput.TabIndex = 16
        Me.btnHtsYoteiShinkokuOutput.Text = " 42 予定申告出力"
        Me.btnHtsYoteiShinkokuOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsYoteiShinkokuInput
        '
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.TextHAlignAsString = "Left"
        Me.btnHtsYoteiShinkokuInput.Appearance = Appearance21
        Me.btnHtsYoteiShinkokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsYoteiShinkokuInput.ExecuteEnterClick = False
        Me.btnHtsYoteiShinkokuInput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsYoteiShinkokuInput.FormID = "frmHtsShinkokushoYoteiInput"
        Me.btnHtsYoteiShinkokuInput.Location = New System.Drawing.Point(8, 20)
        Me.btnHtsYoteiShinkokuInput.MenuNumber = "41"
        Me.btnHtsYoteiShinkokuInput.Name = "btnHtsYoteiShinkokuInput"
        Me.btnHtsYoteiShinkokuInput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsYoteiShinkokuInput.TabIndex = 15
        Me.btnHtsYoteiShinkokuInput.Text = " 41 予定申告入力"
        Me.btnHtsYoteiShinkokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHtsNoufushoOutput
        '
        Appearance23.ImageBackground = CType(resources.GetObject("Appearance23.ImageBackground"), System.Drawing.Image)
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblHtsNoufushoOutput.Appearance = Appearance23
        Me.lblHtsNoufushoOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHtsNoufushoOutput.Location = New System.Drawing.Point(688, 232)
        Me.lblHtsNoufushoOutput.Name = "lblHtsNoufushoOutput"
        Me.lblHtsNoufushoOutput.Size = New System.Drawing.Size(280, 38)
        Me.lblHtsNoufushoOutput.TabIndex = 0
        Me.lblHtsNoufushoOutput.Text = "納税・納付処理"
        '
        'gpbHtsOutput
        '
        Appearance24.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbHtsOutput.ContentAreaAppearance = Appearance24
        Me.gpbHtsOutput.Controls.Add(Me.btnHtsTekiyogakumeisaiOutput)
        Me.gpbHtsOutput.Controls.Add(Me.btnHtsNoufuListOutput)
        Me.gpbHtsOutput.Controls.Add(Me.btnHtsShinkokushoChihoOutput)
        Me.gpbHtsOutput.Controls.Add(Me.btnHtsShinkokushoHojinOutput)
        Me.gpbHtsOutput.Controls.Add(Me.btnHtsOCROutput)
        Appearance30.ForeColor = System.Drawing.Color.Blue
        Me.gpbHtsOutput.HeaderAppearance = Appearance30
        Me.gpbHtsOutput.Location = New System.Drawing.Point(368, 344)
        Me.gpbHtsOutput.Name = "gpbHtsOutput"
        Me.gpbHtsOutput.Size = New System.Drawing.Size(280, 168)
        Me.gpbHtsOutput.TabIndex = 4
        '
        'btnHtsTekiyogakumeisaiOutput
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnHtsTekiyogakumeisaiOutput.Appearance = Appearance25
        Me.btnHtsTekiyogakumeisaiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsTekiyogakumeisaiOutput.ExecuteEnterClick = False
        Me.btnHtsTekiyogakumeisaiOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsTekiyogakumeisaiOutput.FormID = "frmHtsTekiyogakumeisaiOutput"
        Me.btnHtsTekiyogakumeisaiOutput.Location = New System.Drawing.Point(8, 96)
        Me.btnHtsTekiyogakumeisaiOutput.MenuNumber = "34"
        Me.btnHtsTekiyogakumeisaiOutput.Name = "btnHtsTekiyogakumeisaiOutput"
        Me.btnHtsTekiyogakumeisaiOutput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsTekiyogakumeisaiOutput.TabIndex = 13
        Me.btnHtsTekiyogakumeisaiOutput.Text = " 34 適用額明細書出力"
        Me.btnHtsTekiyogakumeisaiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsNoufuListOutput
        '
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance26.ImageBackground"), System.Drawing.Image)
        Appearance26.TextHAlignAsString = "Left"
        Me.btnHtsNoufuListOutput.Appearance = Appearance26
        Me.btnHtsNoufuListOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsNoufuListOutput.ExecuteEnterClick = False
        Me.btnHtsNoufuListOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsNoufuListOutput.FormID = "frmHtsNoufuListOutput"
        Me.btnHtsNoufuListOutput.Location = New System.Drawing.Point(8, 124)
        Me.btnHtsNoufuListOutput.MenuNumber = "35"
        Me.btnHtsNoufuListOutput.Name = "btnHtsNoufuListOutput"
        Me.btnHtsNoufuListOutput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsNoufuListOutput.TabIndex = 14
        Me.btnHtsNoufuListOutput.Text = " 35 納付税額一覧表出力"
        Me.btnHtsNoufuListOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsShinkokushoChihoOutput
        '
        Appearance27.ImageBackground = CType(resources.GetObject("Appearance27.ImageBackground"), System.Drawing.Image)
        Appearance27.TextHAlignAsString = "Left"
        Me.btnHtsShinkokushoChihoOutput.Appearance = Appearance27
        Me.btnHtsShinkokushoChihoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsShinkokushoChihoOutput.ExecuteEnterClick = False
        Me.btnHtsShinkokushoChihoOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsShinkokushoChihoOutput.FormID = "frmHtsShinkokushoChihoOutput"
        Me.btnHtsShinkokushoChihoOutput.Location = New System.Drawing.Point(8, 68)
        Me.btnHtsShinkokushoChihoOutput.MenuNumber = "33"
        Me.btnHtsShinkokushoChihoOutput.Name = "btnHtsShinkokushoChihoOutput"
        Me.btnHtsShinkokushoChihoOutput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsShinkokushoChihoOutput.TabIndex = 12
        Me.btnHtsShinkokushoChihoOutput.Text = " 33 申告書出力（地方税）"
        Me.btnHtsShinkokushoChihoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsShinkokushoHojinOutput
        '
        Appearance28.ImageBackground = CType(resources.GetObject("Appearance28.ImageBackground"), System.Drawing.Image)
        Appearance28.TextHAlignAsString = "Left"
        Me.btnHtsShinkokushoHojinOutput.Appearance = Appearance28
        Me.btnHtsShinkokushoHojinOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsShinkokushoHojinOutput.ExecuteEnterClick = False
        Me.btnHtsShinkokushoHojinOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsShinkokushoHojinOutput.FormID = "frmHtsShinkokushoHojinOutput"
        Me.btnHtsShinkokushoHojinOutput.Location = New System.Drawing.Point(8, 40)
        Me.btnHtsShinkokushoHojinOutput.MenuNumber = "32"
        Me.btnHtsShinkokushoHojinOutput.Name = "btnHtsShinkokushoHojinOutput"
        Me.btnHtsShinkokushoHojinOutput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsShinkokushoHojinOutput.TabIndex = 11
        Me.btnHtsShinkokushoHojinOutput.Text = " 32 申告書出力（法人税）"
        Me.btnHtsShinkokushoHojinOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsOCROutput
        '
        Appearance29.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance29.TextHAlignAsString = "Left"
        Me.btnHtsOCROutput.Appearance = Appearance29
        Me.btnHtsOCROutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsOCROutput.ExecuteEnterClick = False
        Me.btnHtsOCROutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsOCROutput.FormID = "frmHtsOCROutput"
        Me.btnHtsOCROutput.Location = New System.Drawing.Point(8, 12)
        Me.btnHtsOCROutput.MenuNumber = "31"
        Me.btnHtsOCROutput.Name = "btnHtsOCROutput"
        Me.btnHtsOCROutput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsOCROutput.TabIndex = 10
        Me.btnHtsOCROutput.Text = " 31 OCR帳表印刷（法人税・地方税）"
        Me.btnHtsOCROutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHtsTokubetsuShori
        '
        Appearance31.ImageBackground = CType(resources.GetObject("Appearance31.ImageBackground"), System.Drawing.Image)
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblHtsTokubetsuShori.Appearance = Appearance31
        Me.lblHtsTokubetsuShori.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHtsTokubetsuShori.Location = New System.Drawing.Point(688, 316)
        Me.lblHtsTokubetsuShori.Name = "lblHtsTokubetsuShori"
        Me.lblHtsTokubetsuShori.Size = New System.Drawing.Size(280, 38)
        Me.lblHtsTokubetsuShori.TabIndex = 0
        Me.lblHtsTokubetsuShori.Text = "特別処理"
        '
        'lblHtsYoteiShinkoku
        '
        Appearance32.ImageBackground = CType(resources.GetObject("Appearance32.ImageBackground"), System.Drawing.Image)
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblHtsYoteiShinkoku.Appearance = Appearance32
        Me.lblHtsYoteiShinkoku.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHtsYoteiShinkoku.Location = New System.Drawing.Point(688, 120)
        Me.lblHtsYoteiShinkoku.Name = "lblHtsYoteiShinkoku"
        Me.lblHtsYoteiShinkoku.Size = New System.Drawing.Size(280, 38)
        Me.lblHtsYoteiShinkoku.TabIndex = 0
        Me.lblHtsYoteiShinkoku.Text = "地方税　予定申告処理"
        '
        'lblHtsDataInyo
        '
        Appearance33.ImageBackground = CType(resources.GetObject("Appearance33.ImageBackground"), System.Drawing.Image)
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblHtsDataInyo.Appearance = Appearance33
        Me.lblHtsDataInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHtsDataInyo.Location = New System.Drawing.Point(48, 312)
        Me.lblHtsDataInyo.Name = "lblHtsDataInyo"
        Me.lblHtsDataInyo.Size = New System.Drawing.Size(280, 38)
        Me.lblHtsDataInyo.TabIndex = 0
        Me.lblHtsDataInyo.Text = "データ引用処理"
        '
        'gpbHtsNoufushoOutput_
        '
        Appearance34.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbHtsNoufushoOutput_.ContentAreaAppearance = Appearance34
        Me.gpbHtsNoufushoOutput_.Controls.Add(Me.btnHtsNofushoOutput)
        Appearance36.ForeColor = System.Drawing.Color.Blue
        Me.gpbHtsNoufushoOutput_.HeaderAppearance = Appearance36
        Me.gpbHtsNoufushoOutput_.Location = New System.Drawing.Point(688, 256)
        Me.gpbHtsNoufushoOutput_.Name = "gpbHtsNoufushoOutput_"
        Me.gpbHtsNoufushoOutput_.Size = New System.Drawing.Size(280, 56)
        Me.gpbHtsNoufushoOutput_.TabIndex = 6
        '
        'btnHtsNofushoOutput
        '
        Appearance35.ImageBackground = CType(resources.GetObject("Appearance35.ImageBackground"), System.Drawing.Image)
        Appearance35.TextHAlignAsString = "Left"
        Me.btnHtsNofushoOutput.Appearance = Appearance35
        Me.btnHtsNofushoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsNofushoOutput.ExecuteEnterClick = False
        Me.btnHtsNofushoOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsNofushoOutput.FormID = "frmHtsNofushoOutput"
        Me.btnHtsNofushoOutput.Location = New System.Drawing.Point(8, 20)
        Me.btnHtsNofushoOutput.MenuNumber = "51"
        Me.btnHtsNofushoOutput.Name = "btnHtsNofushoOutput"
        Me.btnHtsNofushoOutput.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsNofushoOutput.TabIndex = 17
        Me.btnHtsNofushoOutput.Text = " 51 納付書入力・出力"
        Me.btnHtsNofushoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbHtsTokubetsuShori
        '
        Appearance37.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbHtsTokubetsuShori.ContentAreaAppearance = Appearance37
        Me.gpbHtsTokubetsuShori.Controls.Add(Me.btnHtsTyukankakuteiiko)
        Me.gpbHtsTokubetsuShori.Controls.Add(Me.btnHtsShuseiShinkoku)
        Appearance40.ForeColor = System.Drawing.Color.Blue
        Me.gpbHtsTokubetsuShori.HeaderAppearance = Appearance40
        Me.gpbHtsTokubetsuShori.Location = New System.Drawing.Point(688, 340)
        Me.gpbHtsTokubetsuShori.Name = "gpbHtsTokubetsuShori"
        Me.gpbHtsTokubetsuShori.Size = New System.Drawing.Size(280, 84)
        Me.gpbHtsTokubetsuShori.TabIndex = 7
        '
        'btnHtsTyukankakuteiiko
        '
        Appearance38.ImageBackground = CType(resources.GetObject("Appearance38.ImageBackground"), System.Drawing.Image)
        Appearance38.TextHAlignAsString = "Left"
        Me.btnHtsTyukankakuteiiko.Appearance = Appearance38
        Me.btnHtsTyukankakuteiiko.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsTyukankakuteiiko.ExecuteEnterClick = False
        Me.btnHtsTyukankakuteiiko.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsTyukankakuteiiko.FormID = "frmHtsTyukankakuteiiko"
        Me.btnHtsTyukankakuteiiko.Location = New System.Drawing.Point(8, 48)
        Me.btnHtsTyukankakuteiiko.MenuNumber = "62"
        Me.btnHtsTyukankakuteiiko.Name = "btnHtsTyukankakuteiiko"
        Me.btnHtsTyukankakuteiiko.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsTyukankakuteiiko.TabIndex = 19
        Me.btnHtsTyukankakuteiiko.Text = " 62 中間→確定へのデータ移行処理"
        Me.btnHtsTyukankakuteiiko.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsShuseiShinkoku
        '
        Appearance39.ImageBackground = CType(resources.GetObject("Appearance39.ImageBackground"), System.Drawing.Image)
        Appearance39.TextHAlignAsString = "Left"
        Me.btnHtsShuseiShinkoku.Appearance = Appearance39
        Me.btnHtsShuseiShinkoku.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsShuseiShinkoku.ExecuteEnterClick = False
        Me.btnHtsShuseiShinkoku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsShuseiShinkoku.FormID = "frmHtsShuseiShinkoku"
        Me.btnHtsShuseiShinkoku.Location = New System.Drawing.Point(8, 20)
        Me.btnHtsShuseiShinkoku.MenuNumber = "61"
        Me.btnHtsShuseiShinkoku.Name = "btnHtsShuseiShinkoku"
        Me.btnHtsShuseiShinkoku.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsShuseiShinkoku.TabIndex = 18
        Me.btnHtsShuseiShinkoku.Text = " 61 修正申告処理"
        Me.btnHtsShuseiShinkoku.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.BackgroundImage = CType(resources.GetObject("JalnorexPanel1.BackgroundImage"), System.Drawing.Image)
        Me.JalnorexPanel1.Controls.Add(Me.picKaiseiInfo)
        Me.JalnorexPanel1.Controls.Add(Me.UclHtsHeader3)
        Me.JalnorexPanel1.Controls.Add(Me.lblSystemVersion)
        Me.JalnorexPanel1.Controls.Add(Me.imgSystemLogo)
        Me.JalnorexPanel1.Controls.Add(Me.picTitle)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(0, 37)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(1016, 64)
        Me.JalnorexPanel1.TabIndex = 101
        '
        'picKaiseiInfo
        '
        Me.picKaiseiInfo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKaiseiInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picKaiseiInfo.Image = CType(resources.GetObject("picKaiseiInfo.Image"), Object)
        Me.picKaiseiInfo.Location = New System.Drawing.Point(160, 2)
        Me.picKaiseiInfo.Name = "picKaiseiInfo"
        Me.picKaiseiInfo.Size = New System.Drawing.Size(60, 60)
        Me.picKaiseiInfo.TabIndex = 9
        '
        'UclHtsHeader3
        '
        Me.UclHtsHeader3.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.UclHtsHeader3.Location = New System.Drawing.Point(848, 8)
        Me.UclHtsHeader3.Name = "UclHtsHeader3"
        Me.UclHtsHeader3.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader3.TabIndex = 8
        Me.UclHtsHeader3.TabStop = False
        '
        'lblSystemVersion
        '
        Me.lblSystemVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblSystemVersion.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSystemVersion.ForeColor = System.Drawing.Color.FromArgb(153, 63, 6)
        Me.lblSystemVersion.Location = New System.Drawing.Point(888, 36)
        Me.lblSystemVersion.Name = "lblSystemVersion"
        Me.lblSystemVersion.Size = New System.Drawing.Size(112, 32)
        Me.lblSystemVersion.TabIndex = 2
        Me.lblSystemVersion.TabStop = False
        Me.lblSystemVersion.Text = "【Ver.R07.3】"
        Me.lblSystemVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgSystemLogo
        '
        Me.imgSystemLogo.BackColor = System.Drawing.Color.Transparent
        Me.imgSystemLogo.BorderShadowColor = System.Drawing.Color.Empty
        Me.imgSystemLogo.Image = CType(resources.GetObject("imgSystemLogo.Image"), Object)
        Me.imgSystemLogo.ImageTransparentColor = System.Drawing.Color.White
        Me.imgSystemLogo.Location = New System.Drawing.Point(16, 10)
        Me.imgSystemLogo.Name = "imgSystemLogo"
        Me.imgSystemLogo.Size = New System.Drawing.Size(130, 43)
        Me.imgSystemLogo.TabIndex = 0
        '
        'JalnorexQuickHelp
        '
        Me.JalnorexQuickHelp.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.JalnorexQuickHelp.IsResizeItems = True
        Me.JalnorexQuickHelp.Location = New System.Drawing.Point(46, 552)
        Me.JalnorexQuickHelp.Name = "JalnorexQuickHelp"
        Me.JalnorexQuickHelp.Q1Text = "システムの特徴"
        Me.JalnorexQuickHelp.Q2Text = "処理の流れ"
        Me.JalnorexQuickHelp.Q3Text = "出力帳表サンプル"
        Me.JalnorexQuickHelp.Q4Enabled = True
        Me.JalnorexQuickHelp.Q4Text = "Ｑ＆Ａ"
        Me.JalnorexQuickHelp.Size = New System.Drawing.Size(604, 72)
        Me.JalnorexQuickHelp.TabIndex = 9
        '
        'uclDssMenu
        '
        Me.uclDssMenu.EnabledELtax = True
        Me.uclDssMenu.EnabledEtax = True
        Me.uclDssMenu.Location = New System.Drawing.Point(688, 538)
        Me.uclDssMenu.Name = "uclDssMenu"
        Me.uclDssMenu.Size = New System.Drawing.Size(284, 64)
        Me.uclDssMenu.TabIndex = 9
        '
        'lblHtsExportImport
        '
        Appearance41.ImageBackground = CType(resources.GetObject("Appearance41.ImageBackground"), System.Drawing.Image)
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblHtsExportImport.Appearance = Appearance41
        Me.lblHtsExportImport.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHtsExportImport.Location = New System.Drawing.Point(688, 428)
        Me.lblHtsExportImport.Name = "lblHtsExportImport"
        Me.lblHtsExportImport.Size = New System.Drawing.Size(280, 38)
        Me.lblHtsExportImport.TabIndex = 102
        Me.lblHtsExportImport.Text = "データ出力・取込処理"
        '
        'gpbHtsExportImport
        '
        Appearance42.BackColor = System.Drawing.Color.FromArgb(242, 250, 227)
        Me.gpbHtsExportImport.ContentAreaAppearance = Appearance42
        Me.gpbHtsExportImport.Controls.Add(Me.btnHtsExcelImport)
        Me.gpbHtsExportImport.Controls.Add(Me.btnHtsExcelExport)
        Appearance45.ForeColor = System.Drawing.Color.Blue
        Me.gpbHtsExportImport.HeaderAppearance = Appearance45
        Me.gpbHtsExportImport.Location = New System.Drawing.Point(688, 452)
        Me.gpbHtsExportImport.Name = "gpbHtsExportImport"
        Me.gpbHtsExportImport.Size = New System.Drawing.Size(280, 84)
        Me.gpbHtsExportImport.TabIndex = 8
        '
        'btnHtsExcelImport
        '
        Appearance43.ImageBackground = CType(resources.GetObject("Appearance43.ImageBackground"), System.Drawing.Image)
        Appearance43.TextHAlignAsString = "Left"
        Me.btnHtsExcelImport.Appearance = Appearance43
        Me.btnHtsExcelImport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsExcelImport.ExecuteEnterClick = False
        Me.btnHtsExcelImport.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsExcelImport.FormID = "frmHtsExcelImportDataSelect"
        Me.btnHtsExcelImport.Location = New System.Drawing.Point(8, 48)
        Me.btnHtsExcelImport.MenuNumber = "72"
        Me.btnHtsExcelImport.Name = "btnHtsExcelImport"
        Me.btnHtsExcelImport.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsExcelImport.TabIndex = 1
        Me.btnHtsExcelImport.Text = " 72 法人税別表明細データエクセル取込"
        Me.btnHtsExcelImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHtsExcelExport
        '
        Appearance44.ImageBackground = CType(resources.GetObject("Appearance44.ImageBackground"), System.Drawing.Image)
        Appearance44.TextHAlignAsString = "Left"
        Me.btnHtsExcelExport.Appearance = Appearance44
        Me.btnHtsExcelExport.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsExcelExport.ExecuteEnterClick = False
        Me.btnHtsExcelExport.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnHtsExcelExport.FormID = "frmHtsExcelExport"
        Me.btnHtsExcelExport.Location = New System.Drawing.Point(8, 20)
        Me.btnHtsExcelExport.MenuNumber = "71"
        Me.btnHtsExcelExport.Name = "btnHtsExcelExport"
        Me.btnHtsExcelExport.Size = New System.Drawing.Size(264, 28)
        Me.btnHtsExcelExport.TabIndex = 0
        Me.btnHtsExcelExport.Text = " 71 法人税別表明細データエクセル出力"
        Me.btnHtsExcelExport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmHtsMenu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblHtsExportImport)
        Me.Controls.Add(Me.gpbHtsExportImport)
        Me.Controls.Add(Me.uclDssMenu)
        Me.Controls.Add(Me.JalnorexQuickHelp)
        Me.Controls.Add(Me.lblHtsDataInyo)
        Me.Controls.Add(Me.lblHtsOutput)
        Me.Controls.Add(Me.lblHtsTokubetsuShori)
        Me.Controls.Add(Me.lblHtsNoufushoOutput)
        Me.Controls.Add(Me.lblHtsYoteiShinkoku)
        Me.Controls.Add(Me.lblHtsDataInput)
        Me.Controls.Add(Me.lblHtsBasicInfo)
        Me.Controls.Add(Me.gpbHtsTokubetsuShori)
        Me.Controls.Add(Me.gpbHtsOutput)
        Me.Controls.Add(Me.gpbHtsYoteiShinkoku)
        Me.Controls.Add(Me.gpbHtsDataInput)
        Me.Controls.Add(Me.gpbHtsBasicInfo)
        Me.Controls.Add(Me.gpbHtsDataInyo)
        Me.Controls.Add(Me.gpbHtsNoufushoOutput_)
        Me.Controls.Add(Me.JalnorexPanel1)
        Me.Name = "frmHtsMenu"
        Me.Text = "法人税・地方税申告システムメニュー"
        Me.UpdateCheckInfos.AddRange(New Object() {CType(resources.GetObject("$this.UpdateCheckInfos"), Object)})
        Me.Controls.SetChildIndex(Me.staMenu, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.gpbHtsNoufushoOutput_, 0)
        Me.Controls.SetChildIndex(Me.gpbHtsDataInyo, 0)
        Me.Controls.SetChildIndex(Me.gpbHtsBasicInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbHtsDataInput, 0)
        Me.Controls.SetChildIndex(Me.gpbHtsYoteiShinkoku, 0)
        Me.Controls.SetChildIndex(Me.gpbHtsOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbHtsTokubetsuShori, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.lblHtsBasicInfo, 0)
        Me.Controls.SetChildIndex(Me.lblHtsDataInput, 0)
        Me.Controls.SetChildIndex(Me.lblHtsYoteiShinkoku, 0)
        Me.Controls.SetChildIndex(Me.lblHtsNoufushoOutput, 0)
        Me.Controls.SetChildIndex(Me.lblHtsTokubetsuShori, 0)
        Me.Controls.SetChildIndex(Me.lblHtsOutput, 0)
        Me.Controls.SetChildIndex(Me.lblHtsDataInyo, 0)
        Me.Controls.SetChildIndex(Me.JalnorexQuickHelp, 0)
        Me.Controls.SetChildIndex(Me.uclDssMenu, 0)
        Me.Controls.SetChildIndex(Me.gpbHtsExportImport, 0)
        Me.Controls.SetChildIndex(Me.lblHtsExportImport, 0)
        CType(Me.gpbHtsBasicInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHtsBasicInfo.ResumeLayout(False)
        CType(Me.gpbHtsDataInyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHtsDataInyo.ResumeLayout(False)
        CType(Me.gpbHtsDataInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHtsDataInput.ResumeLayout(False)
        CType(Me.gpbHtsYoteiShinkoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHtsYoteiShinkoku.ResumeLayout(False)
        CType(Me.gpbHtsOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHtsOutput.ResumeLayout(False)
        CType(Me.gpbHtsNoufushoOutput_, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHtsNoufushoOutput_.ResumeLayout(False)
        CType(Me.gpbHtsTokubetsuShori, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHtsTokubetsuShori.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.gpbHtsExportImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHtsExportImport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picTitle As Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
    Friend WithEvents lblHtsBasicInfo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHtsDataInput As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHtsOutput As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHtsNoufushoOutput As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbHtsBasicInfo As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHtsDataInyo As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHtsDataInput As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHtsYoteiShinkoku As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHtsOutput As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnHtsOCROutput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents lblHtsTokubetsuShori As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHtsYoteiShinkoku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents btnHtsJigyoshoInfoEntry As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents lblHtsDataInyo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents btnHtsShinkokushoHojinOutput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsShinkokushoChihoOutput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents gpbHtsNoufushoOutput_ As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHtsTokubetsuShori As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnHtsShuseiShinkoku As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsYoteiShinkokuOutput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsYoteiShinkokuInput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsNoufuListInput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsNoufuListOutput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsGskInyo As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents uclHtsHeader1 As Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
    Friend WithEvents btnHtsShinkokushoInput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsBasicInfo As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsTyukankakuteiiko As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsJigyoshoInfoInyo As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsNofushoOutput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents UclHtsHeader2 As Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
    Friend WithEvents JalnorexPanel1 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblSystemVersion As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents imgSystemLogo As Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
    Friend WithEvents JalnorexQuickHelp As Jalnorex.Pap05.Framework.UI.JalnorexQuickHelp
    Friend WithEvents UclHtsHeader3 As Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
    Friend WithEvents btnHtsZaiInyoEpap As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsTekiyogakumeisaiInput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsTekiyogakumeisaiOutput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents picKaiseiInfo As Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
    Friend WithEvents lblHtsExportImport As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbHtsExportImport As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents btnHtsExcelImport As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsExcelExport As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents btnHtsWordProcessorInput As Jalnorex.Pap05.Framework.UI.JalnorexMenuButton
    Friend WithEvents uclDssMenu As Jalnorex.Pap05.Framework.UI.JalnorexDssMenu
End Class
