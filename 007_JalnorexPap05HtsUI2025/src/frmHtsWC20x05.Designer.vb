<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWC20x05
    Inherits frmHtsTreePageBase3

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWC20x05))
        Me.txtNo01_M5_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo01_M4_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo01_M3_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo01_M2_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo01_M1_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo01_M5_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M4_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M3_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M2_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M1_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M5_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M4_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M3_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M2_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo01_M1_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo01_M5_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo01_M4_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo01_M3_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo01_M2_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo01_M1_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo03_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo03_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo04_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M5_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M4_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M3_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M2_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M1_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo04_Col1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtNo09)
        Me.pnlMain.Controls.Add(Me.txtNo08)
        Me.pnlMain.Controls.Add(Me.txtNo07)
        Me.pnlMain.Controls.Add(Me.txtNo06)
        Me.pnlMain.Controls.Add(Me.txtNo05)
        Me.pnlMain.Controls.Add(Me.txtNo04_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo02)
        Me.pnlMain.Controls.Add(Me.txtNo01_M5_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M4_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M3_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M2_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M1_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M5_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M4_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M3_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M2_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M1_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M5_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M4_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M3_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M2_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M1_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M5_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo01_M4_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo01_M3_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo01_M2_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo01_M1_Col1)
        Me.pnlMain.Controls.SetChildIndex(Me.picReportImage, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M1_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M2_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M3_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M4_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M5_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M1_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M2_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M3_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M4_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M5_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M1_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M2_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M3_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M4_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M5_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M1_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M2_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M3_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M4_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M5_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo04_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo05, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo08, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo09, 0)
        '
        'picReportImage
        '
        Me.picReportImage.Image = CType(resources.GetObject("picReportImage.Image"), Object)
        Me.picReportImage.Size = New System.Drawing.Size(801, 1134)
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.Location = New System.Drawing.Point(523, 73)
        Me.txtKomonsakiName.Size = New System.Drawing.Size(224, 18)
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(389, 81)
        '
        'txtJigyoNendoFrom
        '
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(389, 63)
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 29
        '
        'txtNo01_M5_Col1
        '
        Me.txtNo01_M5_Col1.BackColor = System.Drawing.Color.White
        Me.txtNo01_M5_Col1.ButtonWidth = 10
        Me.txtNo01_M5_Col1.Day = 0
        Me.txtNo01_M5_Col1.DefaultValue = New Date(CType(0, Long))
        Me.txtNo01_M5_Col1.Era = ""
        Me.txtNo01_M5_Col1.EraNumber = 0
        Me.txtNo01_M5_Col1.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo01_M5_Col1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M5_Col1.Location = New System.Drawing.Point(95, 310)
        Me.txtNo01_M5_Col1.Month = 0
        Me.txtNo01_M5_Col1.Name = "txtNo01_M5_Col1"
        Me.txtNo01_M5_Col1.Size = New System.Drawing.Size(92, 21)
        Me.txtNo01_M5_Col1.TabIndex = 16
        Me.txtNo01_M5_Col1.Value = New Date(CType(0, Long))
        Me.txtNo01_M5_Col1.Year = 0
        '
        'txtNo01_M4_Col1
        '
        Me.txtNo01_M4_Col1.BackColor = System.Drawing.Color.White
        Me.txtNo01_M4_Col1.ButtonWidth = 10
        Me.txtNo01_M4_Col1.Day = 0
        Me.txtNo01_M4_Col1.DefaultValue = New Date(CType(0, Long))
        Me.txtNo01_M4_Col1.Era = ""
        Me.txtNo01_M4_Col1.EraNumber = 0
        Me.txtNo01_M4_Col1.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo01_M4_Col1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M4_Col1.Location = New System.Drawing.Point(95, 280)
        Me.txtNo01_M4_Col1.Month = 0
        Me.txtNo01_M4_Col1.Name = "txtNo01_M4_Col1"
        Me.txtNo01_M4_Col1.Size = New System.Drawing.Size(92, 21)
        Me.txtNo01_M4_Col1.TabIndex = 12
        Me.txtNo01_M4_Col1.Value = New Date(CType(0, Long))
        Me.txtNo01_M4_Col1.Year = 0
        '
        'txtNo01_M3_Col1
        '
        Me.txtNo01_M3_Col1.BackColor = System.Drawing.Color.White
        Me.txtNo01_M3_Col1.ButtonWidth = 10
        Me.txtNo01_M3_Col1.Day = 0
        Me.txtNo01_M3_Col1.DefaultValue = New Date(CType(0, Long))
        Me.txtNo01_M3_Col1.Era = ""
        Me.txtNo01_M3_Col1.EraNumber = 0
        Me.txtNo01_M3_Col1.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo01_M3_Col1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M3_Col1.Location = New System.Drawing.Point(95, 249)
        Me.txtNo01_M3_Col1.Month = 0
        Me.txtNo01_M3_Col1.Name = "txtNo01_M3_Col1"
        Me.txtNo01_M3_Col1.Size = New System.Drawing.Size(92, 21)
        Me.txtNo01_M3_Col1.TabIndex = 8
        Me.txtNo01_M3_Col1.Value = New Date(CType(0, Long))
        Me.txtNo01_M3_Col1.Year = 0
        '
        'txtNo01_M2_Col1
        '
        Me.txtNo01_M2_Col1.BackColor = System.Drawing.Color.White
        Me.txtNo01_M2_Col1.ButtonWidth = 10
        Me.txtNo01_M2_Col1.Day = 0
        Me.txtNo01_M2_Col1.DefaultValue = New Date(CType(0, Long))
        Me.txtNo01_M2_Col1.Era = ""
        Me.txtNo01_M2_Col1.EraNumber = 0
        Me.txtNo01_M2_Col1.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo01_M2_Col1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M2_Col1.Location = New System.Drawing.Point(95, 219)
        Me.txtNo01_M2_Col1.Month = 0
        Me.txtNo01_M2_Col1.Name = "txtNo01_M2_Col1"
        Me.txtNo01_M2_Col1.Size = New System.Drawing.Size(92, 21)
        Me.txtNo01_M2_Col1.TabIndex = 4
        Me.txtNo01_M2_Col1.Value = New Date(CType(0, Long))
        Me.txtNo01_M2_Col1.Year = 0
        '
        'txtNo01_M1_Col1
        '
        Me.txtNo01_M1_Col1.BackColor = System.Drawing.Color.White
        Me.txtNo01_M1_Col1.ButtonWidth = 10
        Me.txtNo01_M1_Col1.Day = 0
        Me.txtNo01_M1_Col1.DefaultValue = New Date(CType(0, Long))
        Me.txtNo01_M1_Col1.Era = ""
        Me.txtNo01_M1_Col1.EraNumber = 0
        Me.txtNo01_M1_Col1.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo01_M1_Col1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M1_Col1.Location = New System.Drawing.Point(95, 188)
        Me.txtNo01_M1_Col1.Month = 0
        Me.txtNo01_M1_Col1.Name = "txtNo01_M1_Col1"
        Me.txtNo01_M1_Col1.Size = New System.Drawing.Size(92, 21)
        Me.txtNo01_M1_Col1.TabIndex = 0
        Me.txtNo01_M1_Col1.Value = New Date(CType(0, Long))
        Me.txtNo01_M1_Col1.Year = 0
        '
        'txtNo01_M5_Col2
        '
        Me.txtNo01_M5_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M5_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M5_Col2.HighlightText = True
        Me.txtNo01_M5_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M5_Col2.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M5_Col2.IsScaleChanging = False
        Me.txtNo01_M5_Col2.Location = New System.Drawing.Point(208, 305)
        Me.txtNo01_M5_Col2.MaxLength = 28
        Me.txtNo01_M5_Col2.MaxRow = 2
        Me.txtNo01_M5_Col2.Name = "txtNo01_M5_Col2"
        Me.txtNo01_M5_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M5_Col2.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M5_Col2.TabIndex = 17
        Me.txtNo01_M5_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M4_Col2
        '
        Me.txtNo01_M4_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M4_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M4_Col2.HighlightText = True
        Me.txtNo01_M4_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M4_Col2.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M4_Col2.IsScaleChanging = False
        Me.txtNo01_M4_Col2.Location = New System.Drawing.Point(208, 275)
        Me.txtNo01_M4_Col2.MaxLength = 28
        Me.txtNo01_M4_Col2.MaxRow = 2
        Me.txtNo01_M4_Col2.Name = "txtNo01_M4_Col2"
        Me.txtNo01_M4_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M4_Col2.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M4_Col2.TabIndex = 13
        Me.txtNo01_M4_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M3_Col2
        '
        Me.txtNo01_M3_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M3_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M3_Col2.HighlightText = True
        Me.txtNo01_M3_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M3_Col2.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M3_Col2.IsScaleChanging = False
        Me.txtNo01_M3_Col2.Location = New System.Drawing.Point(208, 244)
        Me.txtNo01_M3_Col2.MaxLength = 28
        Me.txtNo01_M3_Col2.MaxRow = 2
        Me.txtNo01_M3_Col2.Name = "txtNo01_M3_Col2"
        Me.txtNo01_M3_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M3_Col2.Size = New System.Drawing.Size(174, 31)
        Me.txtNo01_M3_Col2.TabIndex = 9
        Me.txtNo01_M3_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M2_Col2
        '
        Me.txtNo01_M2_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M2_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M2_Col2.HighlightText = True
        Me.txtNo01_M2_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M2_Col2.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M2_Col2.IsScaleChanging = False
        Me.txtNo01_M2_Col2.Location = New System.Drawing.Point(208, 214)
        Me.txtNo01_M2_Col2.MaxLength = 28
        Me.txtNo01_M2_Col2.MaxRow = 2
        Me.txtNo01_M2_Col2.Name = "txtNo01_M2_Col2"
        Me.txtNo01_M2_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M2_Col2.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M2_Col2.TabIndex = 5
        Me.txtNo01_M2_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M1_Col2
        '
        Me.txtNo01_M1_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M1_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M1_Col2.HighlightText = True
        Me.txtNo01_M1_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M1_Col2.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M1_Col2.IsScaleChanging = False
        Me.txtNo01_M1_Col2.Location = New System.Drawing.Point(208, 184)
        Me.txtNo01_M1_Col2.MaxLength = 28
        Me.txtNo01_M1_Col2.MaxRow = 2
        Me.txtNo01_M1_Col2.Name = "txtNo01_M1_Col2"
        Me.txtNo01_M1_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M1_Col2.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M1_Col2.TabIndex = 1
        Me.txtNo01_M1_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M5_Col3
        '
        Me.txtNo01_M5_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M5_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M5_Col3.HighlightText = True
        Me.txtNo01_M5_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M5_Col3.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M5_Col3.IsScaleChanging = False
        Me.txtNo01_M5_Col3.Location = New System.Drawing.Point(419, 305)
        Me.txtNo01_M5_Col3.MaxLength = 28
        Me.txtNo01_M5_Col3.MaxRow = 2
        Me.txtNo01_M5_Col3.Name = "txtNo01_M5_Col3"
        Me.txtNo01_M5_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M5_Col3.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M5_Col3.TabIndex = 18
        Me.txtNo01_M5_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M4_Col3
        '
        Me.txtNo01_M4_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M4_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M4_Col3.HighlightText = True
        Me.txtNo01_M4_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M4_Col3.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M4_Col3.IsScaleChanging = False
        Me.txtNo01_M4_Col3.Location = New System.Drawing.Point(419, 275)
        Me.txtNo01_M4_Col3.MaxLength = 28
        Me.txtNo01_M4_Col3.MaxRow = 2
        Me.txtNo01_M4_Col3.Name = "txtNo01_M4_Col3"
        Me.txtNo01_M4_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M4_Col3.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M4_Col3.TabIndex = 14
        Me.txtNo01_M4_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M3_Col3
        '
        Me.txtNo01_M3_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M3_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M3_Col3.HighlightText = True
        Me.txtNo01_M3_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M3_Col3.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M3_Col3.IsScaleChanging = False
        Me.txtNo01_M3_Col3.Location = New System.Drawing.Point(419, 244)
        Me.txtNo01_M3_Col3.MaxLength = 28
        Me.txtNo01_M3_Col3.MaxRow = 2
        Me.txtNo01_M3_Col3.Name = "txtNo01_M3_Col3"
        Me.txtNo01_M3_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M3_Col3.Size = New System.Drawing.Size(174, 31)
        Me.txtNo01_M3_Col3.TabIndex = 10
        Me.txtNo01_M3_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M2_Col3
        '
        Me.txtNo01_M2_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M2_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M2_Col3.HighlightText = True
        Me.txtNo01_M2_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M2_Col3.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M2_Col3.IsScaleChanging = False
        Me.txtNo01_M2_Col3.Location = New System.Drawing.Point(419, 214)
        Me.txtNo01_M2_Col3.MaxLength = 28
        Me.txtNo01_M2_Col3.MaxRow = 2
        Me.txtNo01_M2_Col3.Name = "txtNo01_M2_Col3"
        Me.txtNo01_M2_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M2_Col3.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M2_Col3.TabIndex = 6
        Me.txtNo01_M2_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo01_M1_Col3
        '
        Me.txtNo01_M1_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M1_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M1_Col3.HighlightText = True
        Me.txtNo01_M1_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M1_Col3.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo01_M1_Col3.IsScaleChanging = False
        Me.txtNo01_M1_Col3.Location = New System.Drawing.Point(419, 184)
        Me.txtNo01_M1_Col3.MaxLength = 28
        Me.txtNo01_M1_Col3.MaxRow = 2
        Me.txtNo01_M1_Col3.Name = "txtNo01_M1_Col3"
        Me.txtNo01_M1_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01_M1_Col3.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M1_Col3.TabIndex = 2
        Me.txtNo01_M1_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo02
        '
        Me.txtNo02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo02.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02.Location = New System.Drawing.Point(618, 341)
        Me.txtNo02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo02.Name = "txtNo02"
        Me.txtNo02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo02.Size = New System.Drawing.Size(112, 18)
        Me.txtNo02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02.TabIndex = 20
        Me.txtNo02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo02.Value = Nothing
        '
        'txtNo01_M5_Col4
        '
        Me.txtNo01_M5_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M5_Col4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo01_M5_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M5_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M5_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M5_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M5_Col4.Location = New System.Drawing.Point(618, 311)
        Me.txtNo01_M5_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M5_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M5_Col4.Name = "txtNo01_M5_Col4"
        Me.txtNo01_M5_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo01_M5_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M5_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M5_Col4.TabIndex = 19
        Me.txtNo01_M5_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M5_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M5_Col4.Value = Nothing
        '
        'txtNo01_M4_Col4
        '
        Me.txtNo01_M4_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M4_Col4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo01_M4_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M4_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M4_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M4_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M4_Col4.Location = New System.Drawing.Point(618, 280)
        Me.txtNo01_M4_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M4_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M4_Col4.Name = "txtNo01_M4_Col4"
        Me.txtNo01_M4_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo01_M4_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M4_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M4_Col4.TabIndex = 15
        Me.txtNo01_M4_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M4_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M4_Col4.Value = Nothing
        '
        'txtNo01_M3_Col4
        '
        Me.txtNo01_M3_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M3_Col4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo01_M3_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M3_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M3_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M3_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M3_Col4.Location = New System.Drawing.Point(618, 249)
        Me.txtNo01_M3_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M3_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M3_Col4.Name = "txtNo01_M3_Col4"
        Me.txtNo01_M3_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo01_M3_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M3_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M3_Col4.TabIndex = 11
        Me.txtNo01_M3_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M3_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M3_Col4.Value = Nothing
        '
        'txtNo01_M2_Col4
        '
        Me.txtNo01_M2_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M2_Col4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo01_M2_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M2_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M2_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M2_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M2_Col4.Location = New System.Drawing.Point(618, 219)
        Me.txtNo01_M2_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M2_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M2_Col4.Name = "txtNo01_M2_Col4"
        Me.txtNo01_M2_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo01_M2_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M2_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M2_Col4.TabIndex = 7
        Me.txtNo01_M2_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M2_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M2_Col4.Value = Nothing
        '
        'txtNo01_M1_Col4
        '
        Me.txtNo01_M1_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M1_Col4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo01_M1_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M1_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M1_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M1_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M1_Col4.Location = New System.Drawing.Point(618, 189)
        Me.txtNo01_M1_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M1_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M1_Col4.Name = "txtNo01_M1_Col4"
        Me.txtNo01_M1_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo01_M1_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M1_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M1_Col4.TabIndex = 3
        Me.txtNo01_M1_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M1_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M1_Col4.Value = Nothing
        '
        'txtNo03_Col1
        '
        Me.txtNo03_Col1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo03_Col1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col1.Location = New System.Drawing.Point(363, 466)
        Me.txtNo03_Col1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col1.Name = "txtNo03_Col1"
        Me.txtNo03_Col1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo03_Col1.Size = New System.Drawing.Size(125, 18)
        Me.txtNo03_Col1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col1.TabIndex = 21
        Me.txtNo03_Col1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col1.Value = Nothing
        '
        'txtNo03_Col2
        '
        Me.txtNo03_Col2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo03_Col2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col2.Location = New System.Drawing.Point(583, 466)
        Me.txtNo03_Col2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col2.Name = "txtNo03_Col2"
        Me.txtNo03_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo03_Col2.Size = New System.Drawing.Size(125, 18)
        Me.txtNo03_Col2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col2.TabIndex = 22
        Me.txtNo03_Col2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col2.Value = Nothing
        '
        'txtNo04_Col1
        '
        Me.txtNo04_Col1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04_Col1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo04_Col1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_Col1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_Col1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo04_Col1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_Col1.Location = New System.Drawing.Point(363, 501)
        Me.txtNo04_Col1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04_Col1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04_Col1.Name = "txtNo04_Col1"
        Me.txtNo04_Col1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo04_Col1.Size = New System.Drawing.Size(125, 18)
        Me.txtNo04_Col1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_Col1.TabIndex = 23
        Me.txtNo04_Col1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo04_Col1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo04_Col1.Value = Nothing
        '
        'txtNo05
        '
        Me.txtNo05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.Location = New System.Drawing.Point(555, 592)
        Me.txtNo05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05.Name = "txtNo05"
        Me.txtNo05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo05.Size = New System.Drawing.Size(125, 18)
        Me.txtNo05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.TabIndex = 24
        Me.txtNo05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo05.Value = Nothing
        '
        'txtNo06
        '
        Me.txtNo06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.Location = New System.Drawing.Point(555, 626)
        Me.txtNo06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06.Name = "txtNo06"
        Me.txtNo06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo06.Size = New System.Drawing.Size(125, 18)
        Me.txtNo06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.TabIndex = 25
        Me.txtNo06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo06.Value = Nothing
        '
        'txtNo07
        '
        Me.txtNo07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo07.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.Location = New System.Drawing.Point(555, 661)
        Me.txtNo07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo07.Name = "txtNo07"
        Me.txtNo07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo07.Size = New System.Drawing.Size(125, 18)
        Me.txtNo07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.TabIndex = 26
        Me.txtNo07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo07.Value = Nothing
        '
        'txtNo08
        '
        Me.txtNo08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo08.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.Location = New System.Drawing.Point(555, 695)
        Me.txtNo08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo08.Name = "txtNo08"
        Me.txtNo08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo08.Size = New System.Drawing.Size(125, 18)
        Me.txtNo08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.TabIndex = 27
        Me.txtNo08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo08.Value = Nothing
        '
        'txtNo09
        '
        Me.txtNo09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo09.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.Location = New System.Drawing.Point(555, 729)
        Me.txtNo09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo09.Name = "txtNo09"
        Me.txtNo09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo09.Size = New System.Drawing.Size(125, 18)
        Me.txtNo09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.TabIndex = 28
        Me.txtNo09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo09.Value = Nothing
        '
        'frmHtsWC20x05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.DisplayCombo = frmHtsTreePageBase3.DisplayComboKbn.Shichoson
        Me.Name = "frmHtsWC20x05"
        Me.PageTypeDataSetID = "HtsWC20x05Data"
        Me.ReportClassName = "HtsWC20x05Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M5_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M4_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M3_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M2_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M1_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04_Col1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents txtNo01_M5_Col1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M4_Col1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M3_Col1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M2_Col1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M1_Col1 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_M5_Col2 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M4_Col2 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M3_Col2 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M2_Col2 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M1_Col2 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M5_Col3 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M4_Col3 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M3_Col3 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M2_Col3 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo01_M1_Col3 As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo02 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_M5_Col4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_M4_Col4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_M3_Col4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_M2_Col4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_M1_Col4 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03_Col1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo04_Col1 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03_Col2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo09 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo08 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo07 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo06 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo05 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
End Class
