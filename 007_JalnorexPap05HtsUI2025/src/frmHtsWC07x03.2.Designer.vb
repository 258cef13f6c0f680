Partial Class frmHtsWC07x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWC07x03))
        Dim lblKijun_Kbn_Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtNo01_M1_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtNo01_M1_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M1_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M1_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo01_M2_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtNo01_M3_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtNo01_M4_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtNo01_M5_Col1 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtNo01_M2_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M3_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M4_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M5_Col2 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M2_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M3_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M4_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M5_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Me.txtNo01_M2_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo01_M3_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo01_M4_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo01_M5_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo02 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtCol1_Tani_Over = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtCol1_Tani_Under = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtNo03_Col1_Over = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo03_Col1_Under = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo03_Col2_Over = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo03_Col2_Middle = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo03_Col2_Under = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo03_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo03_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo04_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo04_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo05_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo05_Col4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo06_Col1_Over = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo06_Col1_Under = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo06_Col3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblKijun_Kbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.cboKijun_Kbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.cboKijun_Kbn2 = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.pnlMain.SuspendLayout()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M1_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M2_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M3_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M4_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo01_M5_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCol1_Tani_Over, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCol1_Tani_Under, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col1_Over, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col1_Under, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col2_Over, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col2_Middle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col2_Under, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo04_Col3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo04_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo05_Col3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo05_Col4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo06_Col1_Over, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo06_Col1_Under, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo06_Col3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKijun_Kbn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKijun_Kbn2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboKijun_Kbn2)
        Me.pnlMain.Controls.Add(Me.cboKijun_Kbn1)
        Me.pnlMain.Controls.Add(Me.lblKijun_Kbn)
        Me.pnlMain.Controls.Add(Me.txtNo20)
        Me.pnlMain.Controls.Add(Me.txtNo19)
        Me.pnlMain.Controls.Add(Me.txtNo18)
        Me.pnlMain.Controls.Add(Me.txtNo17)
        Me.pnlMain.Controls.Add(Me.txtNo16)
        Me.pnlMain.Controls.Add(Me.txtNo15)
        Me.pnlMain.Controls.Add(Me.txtNo14)
        Me.pnlMain.Controls.Add(Me.txtNo13)
        Me.pnlMain.Controls.Add(Me.txtNo12)
        Me.pnlMain.Controls.Add(Me.txtNo11)
        Me.pnlMain.Controls.Add(Me.txtNo10)
        Me.pnlMain.Controls.Add(Me.txtNo09)
        Me.pnlMain.Controls.Add(Me.txtNo08)
        Me.pnlMain.Controls.Add(Me.txtNo07)
        Me.pnlMain.Controls.Add(Me.txtNo06_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo06_Col1_Under)
        Me.pnlMain.Controls.Add(Me.txtNo06_Col1_Over)
        Me.pnlMain.Controls.Add(Me.txtNo05_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo05_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo04_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo04_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col2_Under)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col2_Middle)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col2_Over)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col1_Under)
        Me.pnlMain.Controls.Add(Me.txtNo03_Col1_Over)
        Me.pnlMain.Controls.Add(Me.txtCol1_Tani_Under)
        Me.pnlMain.Controls.Add(Me.txtCol1_Tani_Over)
        Me.pnlMain.Controls.Add(Me.txtNo02)
        Me.pnlMain.Controls.Add(Me.txtNo01_M5_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M4_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M3_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M2_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M5_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M4_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M3_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M2_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M5_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M4_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M3_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M2_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M5_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo01_M4_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo01_M3_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo01_M2_Col1)
        Me.pnlMain.Controls.Add(Me.txtNo01_M1_Col4)
        Me.pnlMain.Controls.Add(Me.txtNo01_M1_Col3)
        Me.pnlMain.Controls.Add(Me.txtNo01_M1_Col2)
        Me.pnlMain.Controls.Add(Me.txtNo01_M1_Col1)
        Me.pnlMain.Controls.SetChildIndex(Me.picReportImage, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M1_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M1_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M1_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M1_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M2_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M3_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M4_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M5_Col1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M2_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M3_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M4_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M5_Col2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M2_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M3_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M4_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M5_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M2_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M3_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M4_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_M5_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtCol1_Tani_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtCol1_Tani_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col1_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col1_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col2_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col2_Middle, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col2_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo04_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo04_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo05_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo05_Col4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06_Col1_Over, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06_Col1_Under, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06_Col3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo08, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo09, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo10, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo11, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo13, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo14, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo15, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo16, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo17, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo18, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo20, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.lblKijun_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.cboKijun_Kbn1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.cboKijun_Kbn2, 0)
        '
        'picReportImage
        '
        Me.picReportImage.Image = CType(resources.GetObject("picReportImage.Image"), System.Drawing.Image)
        Me.picReportImage.Size = New System.Drawing.Size(801, 1134)
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.Location = New System.Drawing.Point(510, 71)
        Me.txtKomonsakiName.Size = New System.Drawing.Size(224, 18)
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(389, 80)
        '
        'txtJigyoNendoFrom
        '
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(389, 62)
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 53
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
        'txtNo01_M1_Col2
        '
        Me.txtNo01_M1_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M1_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M1_Col2.HighlightText = True
        Me.txtNo01_M1_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M1_Col2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M1_Col2.IsScaleChanging = False
        Me.txtNo01_M1_Col2.Location = New System.Drawing.Point(209, 183)
        Me.txtNo01_M1_Col2.MaxLength = 28
        Me.txtNo01_M1_Col2.MaxRow = 2
        Me.txtNo01_M1_Col2.Name = "txtNo01_M1_Col2"
        Me.txtNo01_M1_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M1_Col2.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M1_Col2.TabIndex = 1
        Me.txtNo01_M1_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M1_Col3
        '
        Me.txtNo01_M1_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M1_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M1_Col3.HighlightText = True
        Me.txtNo01_M1_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M1_Col3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M1_Col3.IsScaleChanging = False
        Me.txtNo01_M1_Col3.Location = New System.Drawing.Point(419, 183)
        Me.txtNo01_M1_Col3.MaxLength = 28
        Me.txtNo01_M1_Col3.MaxRow = 2
        Me.txtNo01_M1_Col3.Name = "txtNo01_M1_Col3"
        Me.txtNo01_M1_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M1_Col3.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M1_Col3.TabIndex = 2
        Me.txtNo01_M1_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M1_Col4
        '
        Me.txtNo01_M1_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M1_Col4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo01_M1_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M1_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M1_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M1_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M1_Col4.Location = New System.Drawing.Point(619, 190)
        Me.txtNo01_M1_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M1_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M1_Col4.Name = "txtNo01_M1_Col4"
        Me.txtNo01_M1_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo01_M1_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M1_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M1_Col4.TabIndex = 3
        Me.txtNo01_M1_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M1_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M1_Col4.Value = Nothing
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
        'txtNo01_M2_Col2
        '
        Me.txtNo01_M2_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M2_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M2_Col2.HighlightText = True
        Me.txtNo01_M2_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M2_Col2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M2_Col2.IsScaleChanging = False
        Me.txtNo01_M2_Col2.Location = New System.Drawing.Point(209, 214)
        Me.txtNo01_M2_Col2.MaxLength = 28
        Me.txtNo01_M2_Col2.MaxRow = 2
        Me.txtNo01_M2_Col2.Name = "txtNo01_M2_Col2"
        Me.txtNo01_M2_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M2_Col2.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M2_Col2.TabIndex = 5
        Me.txtNo01_M2_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M3_Col2
        '
        Me.txtNo01_M3_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M3_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M3_Col2.HighlightText = True
        Me.txtNo01_M3_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M3_Col2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M3_Col2.IsScaleChanging = False
        Me.txtNo01_M3_Col2.Location = New System.Drawing.Point(209, 244)
        Me.txtNo01_M3_Col2.MaxLength = 28
        Me.txtNo01_M3_Col2.MaxRow = 2
        Me.txtNo01_M3_Col2.Name = "txtNo01_M3_Col2"
        Me.txtNo01_M3_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M3_Col2.Size = New System.Drawing.Size(174, 31)
        Me.txtNo01_M3_Col2.TabIndex = 9
        Me.txtNo01_M3_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M4_Col2
        '
        Me.txtNo01_M4_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M4_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M4_Col2.HighlightText = True
        Me.txtNo01_M4_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M4_Col2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M4_Col2.IsScaleChanging = False
        Me.txtNo01_M4_Col2.Location = New System.Drawing.Point(209, 275)
        Me.txtNo01_M4_Col2.MaxLength = 28
        Me.txtNo01_M4_Col2.MaxRow = 2
        Me.txtNo01_M4_Col2.Name = "txtNo01_M4_Col2"
        Me.txtNo01_M4_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M4_Col2.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M4_Col2.TabIndex = 13
        Me.txtNo01_M4_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M5_Col2
        '
        Me.txtNo01_M5_Col2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M5_Col2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M5_Col2.HighlightText = True
        Me.txtNo01_M5_Col2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M5_Col2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M5_Col2.IsScaleChanging = False
        Me.txtNo01_M5_Col2.Location = New System.Drawing.Point(209, 305)
        Me.txtNo01_M5_Col2.MaxLength = 28
        Me.txtNo01_M5_Col2.MaxRow = 2
        Me.txtNo01_M5_Col2.Name = "txtNo01_M5_Col2"
        Me.txtNo01_M5_Col2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M5_Col2.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M5_Col2.TabIndex = 17
        Me.txtNo01_M5_Col2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M2_Col3
        '
        Me.txtNo01_M2_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M2_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M2_Col3.HighlightText = True
        Me.txtNo01_M2_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M2_Col3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M2_Col3.IsScaleChanging = False
        Me.txtNo01_M2_Col3.Location = New System.Drawing.Point(419, 214)
        Me.txtNo01_M2_Col3.MaxLength = 28
        Me.txtNo01_M2_Col3.MaxRow = 2
        Me.txtNo01_M2_Col3.Name = "txtNo01_M2_Col3"
        Me.txtNo01_M2_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M2_Col3.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M2_Col3.TabIndex = 6
        Me.txtNo01_M2_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M3_Col3
        '
        Me.txtNo01_M3_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M3_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M3_Col3.HighlightText = True
        Me.txtNo01_M3_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M3_Col3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M3_Col3.IsScaleChanging = False
        Me.txtNo01_M3_Col3.Location = New System.Drawing.Point(419, 244)
        Me.txtNo01_M3_Col3.MaxLength = 28
        Me.txtNo01_M3_Col3.MaxRow = 2
        Me.txtNo01_M3_Col3.Name = "txtNo01_M3_Col3"
        Me.txtNo01_M3_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M3_Col3.Size = New System.Drawing.Size(174, 31)
        Me.txtNo01_M3_Col3.TabIndex = 10
        Me.txtNo01_M3_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M4_Col3
        '
        Me.txtNo01_M4_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M4_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M4_Col3.HighlightText = True
        Me.txtNo01_M4_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M4_Col3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M4_Col3.IsScaleChanging = False
        Me.txtNo01_M4_Col3.Location = New System.Drawing.Point(419, 275)
        Me.txtNo01_M4_Col3.MaxLength = 28
        Me.txtNo01_M4_Col3.MaxRow = 2
        Me.txtNo01_M4_Col3.Name = "txtNo01_M4_Col3"
        Me.txtNo01_M4_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M4_Col3.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M4_Col3.TabIndex = 14
        Me.txtNo01_M4_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M5_Col3
        '
        Me.txtNo01_M5_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M5_Col3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01_M5_Col3.HighlightText = True
        Me.txtNo01_M5_Col3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01_M5_Col3.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.FixedSentence
        Me.txtNo01_M5_Col3.IsScaleChanging = False
        Me.txtNo01_M5_Col3.Location = New System.Drawing.Point(419, 305)
        Me.txtNo01_M5_Col3.MaxLength = 28
        Me.txtNo01_M5_Col3.MaxRow = 2
        Me.txtNo01_M5_Col3.Name = "txtNo01_M5_Col3"
        Me.txtNo01_M5_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection
        Me.txtNo01_M5_Col3.Size = New System.Drawing.Size(174, 30)
        Me.txtNo01_M5_Col3.TabIndex = 18
        Me.txtNo01_M5_Col3.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtNo01_M2_Col4
        '
        Me.txtNo01_M2_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M2_Col4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo01_M2_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M2_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M2_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M2_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M2_Col4.Location = New System.Drawing.Point(619, 220)
        Me.txtNo01_M2_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M2_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M2_Col4.Name = "txtNo01_M2_Col4"
        Me.txtNo01_M2_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo01_M2_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M2_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M2_Col4.TabIndex = 7
        Me.txtNo01_M2_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M2_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M2_Col4.Value = Nothing
        '
        'txtNo01_M3_Col4
        '
        Me.txtNo01_M3_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M3_Col4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo01_M3_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M3_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M3_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M3_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M3_Col4.Location = New System.Drawing.Point(619, 250)
        Me.txtNo01_M3_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M3_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M3_Col4.Name = "txtNo01_M3_Col4"
        Me.txtNo01_M3_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo01_M3_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M3_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M3_Col4.TabIndex = 11
        Me.txtNo01_M3_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M3_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M3_Col4.Value = Nothing
        '
        'txtNo01_M4_Col4
        '
        Me.txtNo01_M4_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M4_Col4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo01_M4_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M4_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M4_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M4_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M4_Col4.Location = New System.Drawing.Point(619, 281)
        Me.txtNo01_M4_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M4_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M4_Col4.Name = "txtNo01_M4_Col4"
        Me.txtNo01_M4_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo01_M4_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M4_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M4_Col4.TabIndex = 15
        Me.txtNo01_M4_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M4_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M4_Col4.Value = Nothing
        '
        'txtNo01_M5_Col4
        '
        Me.txtNo01_M5_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo01_M5_Col4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo01_M5_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M5_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M5_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_M5_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo01_M5_Col4.Location = New System.Drawing.Point(619, 312)
        Me.txtNo01_M5_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo01_M5_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo01_M5_Col4.Name = "txtNo01_M5_Col4"
        Me.txtNo01_M5_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo01_M5_Col4.Size = New System.Drawing.Size(112, 18)
        Me.txtNo01_M5_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo01_M5_Col4.TabIndex = 19
        Me.txtNo01_M5_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo01_M5_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo01_M5_Col4.Value = Nothing
        '
        'txtNo02
        '
        Me.txtNo02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo02.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo02.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo02.Location = New System.Drawing.Point(619, 342)
        Me.txtNo02.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo02.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo02.Name = "txtNo02"
        Me.txtNo02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo02.Size = New System.Drawing.Size(112, 18)
        Me.txtNo02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo02.TabIndex = 20
        Me.txtNo02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo02.Value = Nothing
        '
        'txtCol1_Tani_Over
        '
        Me.txtCol1_Tani_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtCol1_Tani_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCol1_Tani_Over.HighlightText = True
        Me.txtCol1_Tani_Over.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCol1_Tani_Over.Location = New System.Drawing.Point(322, 510)
        Me.txtCol1_Tani_Over.MaxLength = 4
        Me.txtCol1_Tani_Over.Name = "txtCol1_Tani_Over"
        Me.txtCol1_Tani_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtCol1_Tani_Over.Size = New System.Drawing.Size(30, 14)
        Me.txtCol1_Tani_Over.TabIndex = 23
        Me.txtCol1_Tani_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtCol1_Tani_Under
        '
        Me.txtCol1_Tani_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtCol1_Tani_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCol1_Tani_Under.HighlightText = True
        Me.txtCol1_Tani_Under.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCol1_Tani_Under.Location = New System.Drawing.Point(322, 524)
        Me.txtCol1_Tani_Under.MaxLength = 4
        Me.txtCol1_Tani_Under.Name = "txtCol1_Tani_Under"
        Me.txtCol1_Tani_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtCol1_Tani_Under.Size = New System.Drawing.Size(30, 14)
        Me.txtCol1_Tani_Under.TabIndex = 24
        Me.txtCol1_Tani_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNo03_Col1_Over
        '
        Me.txtNo03_Col1_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col1_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo03_Col1_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col1_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col1_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col1_Over.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col1_Over.Location = New System.Drawing.Point(265, 542)
        Me.txtNo03_Col1_Over.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col1_Over.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col1_Over.Name = "txtNo03_Col1_Over"
        Me.txtNo03_Col1_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo03_Col1_Over.Size = New System.Drawing.Size(112, 17)
        Me.txtNo03_Col1_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col1_Over.TabIndex = 25
        Me.txtNo03_Col1_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col1_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col1_Over.Value = Nothing
        '
        'txtNo03_Col1_Under
        '
        Me.txtNo03_Col1_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col1_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo03_Col1_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col1_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col1_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col1_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col1_Under.Location = New System.Drawing.Point(265, 558)
        Me.txtNo03_Col1_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col1_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col1_Under.Name = "txtNo03_Col1_Under"
        Me.txtNo03_Col1_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo03_Col1_Under.Size = New System.Drawing.Size(112, 17)
        Me.txtNo03_Col1_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col1_Under.TabIndex = 26
        Me.txtNo03_Col1_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col1_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col1_Under.Value = Nothing
        '
        'txtNo03_Col2_Over
        '
        Me.txtNo03_Col2_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col2_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo03_Col2_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col2_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col2_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col2_Over.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col2_Over.Location = New System.Drawing.Point(387, 542)
        Me.txtNo03_Col2_Over.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col2_Over.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col2_Over.Name = "txtNo03_Col2_Over"
        Me.txtNo03_Col2_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo03_Col2_Over.Size = New System.Drawing.Size(112, 17)
        Me.txtNo03_Col2_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col2_Over.TabIndex = 27
        Me.txtNo03_Col2_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col2_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col2_Over.Value = Nothing
        '
        'txtNo03_Col2_Middle
        '
        Me.txtNo03_Col2_Middle.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col2_Middle.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo03_Col2_Middle.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col2_Middle.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col2_Middle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col2_Middle.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col2_Middle.Location = New System.Drawing.Point(387, 558)
        Me.txtNo03_Col2_Middle.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col2_Middle.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col2_Middle.Name = "txtNo03_Col2_Middle"
        Me.txtNo03_Col2_Middle.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo03_Col2_Middle.Size = New System.Drawing.Size(112, 17)
        Me.txtNo03_Col2_Middle.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col2_Middle.TabIndex = 28
        Me.txtNo03_Col2_Middle.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col2_Middle.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col2_Middle.Value = Nothing
        '
        'txtNo03_Col2_Under
        '
        Me.txtNo03_Col2_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col2_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo03_Col2_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col2_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col2_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col2_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col2_Under.Location = New System.Drawing.Point(387, 574)
        Me.txtNo03_Col2_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col2_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col2_Under.Name = "txtNo03_Col2_Under"
        Me.txtNo03_Col2_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo03_Col2_Under.Size = New System.Drawing.Size(112, 17)
        Me.txtNo03_Col2_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col2_Under.TabIndex = 29
        Me.txtNo03_Col2_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col2_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col2_Under.Value = Nothing
        '
        'txtNo03_Col3
        '
        Me.txtNo03_Col3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo03_Col3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col3.Location = New System.Drawing.Point(508, 558)
        Me.txtNo03_Col3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col3.Name = "txtNo03_Col3"
        Me.txtNo03_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo03_Col3.Size = New System.Drawing.Size(112, 17)
        Me.txtNo03_Col3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col3.TabIndex = 30
        Me.txtNo03_Col3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col3.Value = Nothing
        '
        'txtNo03_Col4
        '
        Me.txtNo03_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03_Col4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo03_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03_Col4.Location = New System.Drawing.Point(630, 558)
        Me.txtNo03_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03_Col4.Name = "txtNo03_Col4"
        Me.txtNo03_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo03_Col4.Size = New System.Drawing.Size(112, 17)
        Me.txtNo03_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo03_Col4.TabIndex = 31
        Me.txtNo03_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo03_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo03_Col4.Value = Nothing
        '
        'txtNo04_Col3
        '
        Me.txtNo04_Col3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04_Col3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo04_Col3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_Col3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo04_Col3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_Col3.Location = New System.Drawing.Point(508, 599)
        Me.txtNo04_Col3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04_Col3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04_Col3.Name = "txtNo04_Col3"
        Me.txtNo04_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo04_Col3.Size = New System.Drawing.Size(112, 17)
        Me.txtNo04_Col3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_Col3.TabIndex = 32
        Me.txtNo04_Col3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo04_Col3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo04_Col3.Value = Nothing
        '
        'txtNo04_Col4
        '
        Me.txtNo04_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04_Col4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo04_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo04_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04_Col4.Location = New System.Drawing.Point(630, 599)
        Me.txtNo04_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04_Col4.Name = "txtNo04_Col4"
        Me.txtNo04_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo04_Col4.Size = New System.Drawing.Size(112, 17)
        Me.txtNo04_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04_Col4.TabIndex = 33
        Me.txtNo04_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo04_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo04_Col4.Value = Nothing
        '
        'txtNo05_Col3
        '
        Me.txtNo05_Col3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05_Col3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo05_Col3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_Col3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo05_Col3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_Col3.Location = New System.Drawing.Point(508, 629)
        Me.txtNo05_Col3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05_Col3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05_Col3.Name = "txtNo05_Col3"
        Me.txtNo05_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo05_Col3.Size = New System.Drawing.Size(112, 17)
        Me.txtNo05_Col3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_Col3.TabIndex = 34
        Me.txtNo05_Col3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo05_Col3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo05_Col3.Value = Nothing
        '
        'txtNo05_Col4
        '
        Me.txtNo05_Col4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05_Col4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo05_Col4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_Col4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_Col4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo05_Col4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05_Col4.Location = New System.Drawing.Point(630, 629)
        Me.txtNo05_Col4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05_Col4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05_Col4.Name = "txtNo05_Col4"
        Me.txtNo05_Col4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo05_Col4.Size = New System.Drawing.Size(112, 17)
        Me.txtNo05_Col4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05_Col4.TabIndex = 35
        Me.txtNo05_Col4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo05_Col4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo05_Col4.Value = Nothing
        '
        'txtNo06_Col1_Over
        '
        Me.txtNo06_Col1_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06_Col1_Over.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo06_Col1_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06_Col1_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06_Col1_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo06_Col1_Over.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06_Col1_Over.Location = New System.Drawing.Point(265, 653)
        Me.txtNo06_Col1_Over.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06_Col1_Over.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06_Col1_Over.Name = "txtNo06_Col1_Over"
        Me.txtNo06_Col1_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo06_Col1_Over.Size = New System.Drawing.Size(112, 17)
        Me.txtNo06_Col1_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06_Col1_Over.TabIndex = 36
        Me.txtNo06_Col1_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo06_Col1_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo06_Col1_Over.Value = Nothing
        '
        'txtNo06_Col1_Under
        '
        Me.txtNo06_Col1_Under.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06_Col1_Under.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo06_Col1_Under.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06_Col1_Under.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06_Col1_Under.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo06_Col1_Under.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06_Col1_Under.Location = New System.Drawing.Point(265, 668)
        Me.txtNo06_Col1_Under.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06_Col1_Under.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06_Col1_Under.Name = "txtNo06_Col1_Under"
        Me.txtNo06_Col1_Under.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo06_Col1_Under.Size = New System.Drawing.Size(112, 17)
        Me.txtNo06_Col1_Under.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06_Col1_Under.TabIndex = 37
        Me.txtNo06_Col1_Under.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo06_Col1_Under.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo06_Col1_Under.Value = Nothing
        '
        'txtNo06_Col3
        '
        Me.txtNo06_Col3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06_Col3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo06_Col3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06_Col3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06_Col3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo06_Col3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06_Col3.Location = New System.Drawing.Point(508, 661)
        Me.txtNo06_Col3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06_Col3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06_Col3.Name = "txtNo06_Col3"
        Me.txtNo06_Col3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo06_Col3.Size = New System.Drawing.Size(112, 17)
        Me.txtNo06_Col3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06_Col3.TabIndex = 38
        Me.txtNo06_Col3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo06_Col3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo06_Col3.Value = Nothing
        '
        'txtNo07
        '
        Me.txtNo07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo07.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.Location = New System.Drawing.Point(286, 781)
        Me.txtNo07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo07.Name = "txtNo07"
        Me.txtNo07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo07.Size = New System.Drawing.Size(112, 18)
        Me.txtNo07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.TabIndex = 39
        Me.txtNo07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo07.Value = Nothing
        '
        'txtNo08
        '
        Me.txtNo08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo08.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.Location = New System.Drawing.Point(286, 814)
        Me.txtNo08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo08.Name = "txtNo08"
        Me.txtNo08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo08.Size = New System.Drawing.Size(112, 18)
        Me.txtNo08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.TabIndex = 40
        Me.txtNo08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo08.Value = Nothing
        '
        'txtNo09
        '
        Me.txtNo09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo09.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.Location = New System.Drawing.Point(286, 848)
        Me.txtNo09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo09.Name = "txtNo09"
        Me.txtNo09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo09.Size = New System.Drawing.Size(112, 18)
        Me.txtNo09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.TabIndex = 41
        Me.txtNo09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo09.Value = Nothing
        '
        'txtNo10
        '
        Me.txtNo10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo10.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.Location = New System.Drawing.Point(286, 882)
        Me.txtNo10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo10.Name = "txtNo10"
        Me.txtNo10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo10.Size = New System.Drawing.Size(112, 18)
        Me.txtNo10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.TabIndex = 42
        Me.txtNo10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo10.Value = Nothing
        '
        'txtNo11
        '
        Me.txtNo11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo11.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.Location = New System.Drawing.Point(286, 916)
        Me.txtNo11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo11.Name = "txtNo11"
        Me.txtNo11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo11.Size = New System.Drawing.Size(112, 18)
        Me.txtNo11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.TabIndex = 43
        Me.txtNo11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo11.Value = Nothing
        '
        'txtNo12
        '
        Me.txtNo12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.Location = New System.Drawing.Point(632, 781)
        Me.txtNo12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo12.Name = "txtNo12"
        Me.txtNo12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo12.Size = New System.Drawing.Size(112, 18)
        Me.txtNo12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.TabIndex = 44
        Me.txtNo12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo12.Value = Nothing
        '
        'txtNo13
        '
        Me.txtNo13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo13.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.Location = New System.Drawing.Point(632, 813)
        Me.txtNo13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo13.Name = "txtNo13"
        Me.txtNo13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo13.Size = New System.Drawing.Size(112, 18)
        Me.txtNo13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.TabIndex = 45
        Me.txtNo13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo13.Value = Nothing
        '
        'txtNo14
        '
        Me.txtNo14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo14.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.Location = New System.Drawing.Point(632, 848)
        Me.txtNo14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo14.Name = "txtNo14"
        Me.txtNo14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo14.Size = New System.Drawing.Size(112, 18)
        Me.txtNo14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.TabIndex = 46
        Me.txtNo14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo14.Value = Nothing
        '
        'txtNo15
        '
        Me.txtNo15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo15.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.Location = New System.Drawing.Point(632, 882)
        Me.txtNo15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo15.Name = "txtNo15"
        Me.txtNo15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo15.Size = New System.Drawing.Size(112, 18)
        Me.txtNo15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.TabIndex = 47
        Me.txtNo15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo15.Value = Nothing
        '
        'txtNo16
        '
        Me.txtNo16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo16.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.Location = New System.Drawing.Point(632, 916)
        Me.txtNo16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo16.Name = "txtNo16"
        Me.txtNo16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo16.Size = New System.Drawing.Size(112, 18)
        Me.txtNo16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.TabIndex = 48
        Me.txtNo16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo16.Value = Nothing
        '
        'txtNo17
        '
        Me.txtNo17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo17.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo17.Location = New System.Drawing.Point(632, 950)
        Me.txtNo17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo17.Name = "txtNo17"
        Me.txtNo17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo17.Size = New System.Drawing.Size(112, 18)
        Me.txtNo17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.TabIndex = 49
        Me.txtNo17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo17.Value = Nothing
        '
        'txtNo18
        '
        Me.txtNo18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo18.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18.Location = New System.Drawing.Point(632, 985)
        Me.txtNo18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo18.Name = "txtNo18"
        Me.txtNo18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo18.Size = New System.Drawing.Size(112, 18)
        Me.txtNo18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18.TabIndex = 50
        Me.txtNo18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo18.Value = Nothing
        '
        'txtNo19
        '
        Me.txtNo19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo19.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19.Location = New System.Drawing.Point(632, 1018)
        Me.txtNo19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo19.Name = "txtNo19"
        Me.txtNo19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo19.Size = New System.Drawing.Size(112, 18)
        Me.txtNo19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19.TabIndex = 51
        Me.txtNo19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo19.Value = Nothing
        '
        'txtNo20
        '
        Me.txtNo20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo20.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNull
        Me.txtNo20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo20.Location = New System.Drawing.Point(632, 1053)
        Me.txtNo20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo20.Name = "txtNo20"
        Me.txtNo20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNo20.Size = New System.Drawing.Size(112, 18)
        Me.txtNo20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtNo20.TabIndex = 52
        Me.txtNo20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo20.Value = Nothing
        '
        'lblKijun_Kbn
        '
        lblKijun_Kbn_Appearance3.BackColor = System.Drawing.Color.White
        Me.lblKijun_Kbn.Appearance = lblKijun_Kbn_Appearance3
        Me.lblKijun_Kbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijun_Kbn.Location = New System.Drawing.Point(265, 418)
        Me.lblKijun_Kbn.Name = "lblKijun_Kbn"
        Me.lblKijun_Kbn.Size = New System.Drawing.Size(477, 30)
        Me.lblKijun_Kbn.TabIndex = 11
        '
        'cboKijun_Kbn1
        '
        Me.cboKijun_Kbn1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKijun_Kbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKijun_Kbn1.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "従業者数", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "固定資産の価額", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "事務所又は事業所数", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "軌道の延長キロメートル数", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電線路の電力の容量", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKijun_Kbn1.Location = New System.Drawing.Point(265, 423)
        Me.cboKijun_Kbn1.MenuCenterEnabled = True
        Me.cboKijun_Kbn1.MenuLeftEnabled = True
        Me.cboKijun_Kbn1.MenuRightEnabled = True
        Me.cboKijun_Kbn1.Name = "cboKijun_Kbn1"
        Me.cboKijun_Kbn1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.cboKijun_Kbn1.Size = New System.Drawing.Size(170, 20)
        Me.cboKijun_Kbn1.TabIndex = 21
        Me.cboKijun_Kbn1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKijun_Kbn1.Value = ""
        '
        'cboKijun_Kbn2
        '
        Me.cboKijun_Kbn2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKijun_Kbn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKijun_Kbn2.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "従業者数", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "固定資産の価額", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "事務所又は事業所数", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "軌道の延長キロメートル数", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電線路の電力の容量", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKijun_Kbn2.Location = New System.Drawing.Point(441, 423)
        Me.cboKijun_Kbn2.Name = "cboKijun_Kbn2"
        Me.cboKijun_Kbn2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.cboKijun_Kbn2.Size = New System.Drawing.Size(170, 20)
        Me.cboKijun_Kbn2.TabIndex = 22
        Me.cboKijun_Kbn2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKijun_Kbn2.Value = ""
        '
        'frmHtsWC07x03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.DisplayCombo = Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3.DisplayComboKbn.Todofuken
        Me.Name = "frmHtsWC07x03"
        Me.PageTypeDataSetID = "HtsWC07x03Data"
        Me.ReportClassName = "HtsWC07x03Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M1_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M2_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M3_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M4_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo01_M5_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCol1_Tani_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCol1_Tani_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col1_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col1_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col2_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col2_Middle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col2_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04_Col3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05_Col3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05_Col4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo06_Col1_Over, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo06_Col1_Under, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo06_Col3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKijun_Kbn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboKijun_Kbn2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
