Imports Jalnorex.Pap05.Framework.UI
Partial Class frmHtsWB09x02
    Inherits frmHtsTreePageBase3

    '''<summary>
    ''' デザイナー サポートに必要なメソッドです。  
    ''' メソッドの内容を コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB09x02))
        Me.txtNo04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.cboNo06_Kbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.txtNo06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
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
        Me.txtNo18_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo18_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo19_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo19_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo20_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo21_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo21_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo22_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo22_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo23_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo23_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo24_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo24_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo25_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo25_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo26_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo26_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo27_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo28_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo28_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo29_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo29_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo30_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo30_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo31_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo31_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo32_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo32_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo33_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo33_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo34_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo34_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo35_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo35_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo35_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo35_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo36_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo36_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo36_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo36_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo37_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo37_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo37_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo37_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo38_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo38_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo38_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo38_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo39_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo39_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo39_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo39_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo40_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo40_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo40_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo40_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo41_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo41_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo41_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo41_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo42_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo42_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo42_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo42_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo43_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo43_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo43_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo43_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo44_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo44_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo44_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo45_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo45_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo45_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo45_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo46_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo46_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo46_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo46_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo47_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo47_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo47_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo47_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo48_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo48_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo48_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo48_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo49_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo49_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo49_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo49_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo50_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo50_2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo50_3 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo50_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo51_1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNo51_4 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.LabelNo06Kind = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtNo02_From = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtNo02_To = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtNo03 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4
        Me.txtNo01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo21_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo22_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo23_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo24_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo28_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo29_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo30_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo39_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo40_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo41_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.txtNo42_Kubun = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2
        Me.pnlMain.SuspendLayout()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNo06_Kbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtNo18_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo18_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo19_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo19_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo20_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo21_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo21_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo22_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo22_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo23_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo23_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo24_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo24_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo25_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo25_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo26_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo26_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo27_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo28_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo28_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo29_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo29_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo30_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo30_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo31_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo31_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo32_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo32_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo33_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo33_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo34_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo34_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo35_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo35_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo35_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo35_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo36_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo36_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo36_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo36_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo37_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo37_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo37_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo37_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo38_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo38_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo38_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo38_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo39_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo39_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo39_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo39_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo40_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo40_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo40_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo40_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo41_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo41_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo41_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo41_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo42_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo42_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo42_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo42_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo43_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo43_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo43_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo43_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo44_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo44_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo44_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo45_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo45_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo45_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo45_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo46_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo46_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo46_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo46_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo47_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo47_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo47_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo47_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo48_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo48_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo48_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo48_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo49_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo49_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo49_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo49_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo50_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo50_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo50_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo50_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo51_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo51_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtNo42_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo41_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo40_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo39_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo30_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo29_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo24_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo28_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo23_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo22_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo21_Kubun)
        Me.pnlMain.Controls.Add(Me.txtNo01)
        Me.pnlMain.Controls.Add(Me.txtNo03)
        Me.pnlMain.Controls.Add(Me.txtNo02_To)
        Me.pnlMain.Controls.Add(Me.txtNo02_From)
        Me.pnlMain.Controls.Add(Me.cboNo06_Kbn)
        Me.pnlMain.Controls.Add(Me.LabelNo06Kind)
        Me.pnlMain.Controls.Add(Me.txtNo51_4)
        Me.pnlMain.Controls.Add(Me.txtNo51_1)
        Me.pnlMain.Controls.Add(Me.txtNo50_4)
        Me.pnlMain.Controls.Add(Me.txtNo50_3)
        Me.pnlMain.Controls.Add(Me.txtNo50_2)
        Me.pnlMain.Controls.Add(Me.txtNo50_1)
        Me.pnlMain.Controls.Add(Me.txtNo49_4)
        Me.pnlMain.Controls.Add(Me.txtNo49_3)
        Me.pnlMain.Controls.Add(Me.txtNo49_2)
        Me.pnlMain.Controls.Add(Me.txtNo49_1)
        Me.pnlMain.Controls.Add(Me.txtNo48_4)
        Me.pnlMain.Controls.Add(Me.txtNo48_3)
        Me.pnlMain.Controls.Add(Me.txtNo48_2)
        Me.pnlMain.Controls.Add(Me.txtNo48_1)
        Me.pnlMain.Controls.Add(Me.txtNo47_4)
        Me.pnlMain.Controls.Add(Me.txtNo47_3)
        Me.pnlMain.Controls.Add(Me.txtNo47_2)
        Me.pnlMain.Controls.Add(Me.txtNo47_1)
        Me.pnlMain.Controls.Add(Me.txtNo46_4)
        Me.pnlMain.Controls.Add(Me.txtNo46_3)
        Me.pnlMain.Controls.Add(Me.txtNo46_2)
        Me.pnlMain.Controls.Add(Me.txtNo46_1)
        Me.pnlMain.Controls.Add(Me.txtNo45_4)
        Me.pnlMain.Controls.Add(Me.txtNo45_3)
        Me.pnlMain.Controls.Add(Me.txtNo45_2)
        Me.pnlMain.Controls.Add(Me.txtNo45_1)
        Me.pnlMain.Controls.Add(Me.txtNo44_4)
        Me.pnlMain.Controls.Add(Me.txtNo44_3)
        Me.pnlMain.Controls.Add(Me.txtNo44_1)
        Me.pnlMain.Controls.Add(Me.txtNo43_4)
        Me.pnlMain.Controls.Add(Me.txtNo43_3)
        Me.pnlMain.Controls.Add(Me.txtNo43_2)
        Me.pnlMain.Controls.Add(Me.txtNo43_1)
        Me.pnlMain.Controls.Add(Me.txtNo42_4)
        Me.pnlMain.Controls.Add(Me.txtNo42_3)
        Me.pnlMain.Controls.Add(Me.txtNo42_2)
        Me.pnlMain.Controls.Add(Me.txtNo42_1)
        Me.pnlMain.Controls.Add(Me.txtNo41_4)
        Me.pnlMain.Controls.Add(Me.txtNo41_3)
        Me.pnlMain.Controls.Add(Me.txtNo41_2)
        Me.pnlMain.Controls.Add(Me.txtNo41_1)
        Me.pnlMain.Controls.Add(Me.txtNo40_4)
        Me.pnlMain.Controls.Add(Me.txtNo40_3)
        Me.pnlMain.Controls.Add(Me.txtNo40_2)
        Me.pnlMain.Controls.Add(Me.txtNo40_1)
        Me.pnlMain.Controls.Add(Me.txtNo39_4)
        Me.pnlMain.Controls.Add(Me.txtNo39_3)
        Me.pnlMain.Controls.Add(Me.txtNo39_2)
        Me.pnlMain.Controls.Add(Me.txtNo39_1)
        Me.pnlMain.Controls.Add(Me.txtNo38_4)
        Me.pnlMain.Controls.Add(Me.txtNo38_3)
        Me.pnlMain.Controls.Add(Me.txtNo38_2)
        Me.pnlMain.Controls.Add(Me.txtNo38_1)
        Me.pnlMain.Controls.Add(Me.txtNo37_4)
        Me.pnlMain.Controls.Add(Me.txtNo37_3)
        Me.pnlMain.Controls.Add(Me.txtNo37_2)
        Me.pnlMain.Controls.Add(Me.txtNo37_1)
        Me.pnlMain.Controls.Add(Me.txtNo36_4)
        Me.pnlMain.Controls.Add(Me.txtNo36_3)
        Me.pnlMain.Controls.Add(Me.txtNo36_2)
        Me.pnlMain.Controls.Add(Me.txtNo36_1)
        Me.pnlMain.Controls.Add(Me.txtNo35_4)
        Me.pnlMain.Controls.Add(Me.txtNo35_3)
        Me.pnlMain.Controls.Add(Me.txtNo35_2)
        Me.pnlMain.Controls.Add(Me.txtNo35_1)
        Me.pnlMain.Controls.Add(Me.txtNo34_2)
        Me.pnlMain.Controls.Add(Me.txtNo34_1)
        Me.pnlMain.Controls.Add(Me.txtNo33_2)
        Me.pnlMain.Controls.Add(Me.txtNo33_1)
        Me.pnlMain.Controls.Add(Me.txtNo32_2)
        Me.pnlMain.Controls.Add(Me.txtNo32_1)
        Me.pnlMain.Controls.Add(Me.txtNo31_2)
        Me.pnlMain.Controls.Add(Me.txtNo31_1)
        Me.pnlMain.Controls.Add(Me.txtNo30_2)
        Me.pnlMain.Controls.Add(Me.txtNo30_1)
        Me.pnlMain.Controls.Add(Me.txtNo29_2)
        Me.pnlMain.Controls.Add(Me.txtNo29_1)
        Me.pnlMain.Controls.Add(Me.txtNo28_2)
        Me.pnlMain.Controls.Add(Me.txtNo28_1)
        Me.pnlMain.Controls.Add(Me.txtNo27_1)
        Me.pnlMain.Controls.Add(Me.txtNo26_2)
        Me.pnlMain.Controls.Add(Me.txtNo26_1)
        Me.pnlMain.Controls.Add(Me.txtNo25_2)
        Me.pnlMain.Controls.Add(Me.txtNo25_1)
        Me.pnlMain.Controls.Add(Me.txtNo24_2)
        Me.pnlMain.Controls.Add(Me.txtNo24_1)
        Me.pnlMain.Controls.Add(Me.txtNo23_2)
        Me.pnlMain.Controls.Add(Me.txtNo23_1)
        Me.pnlMain.Controls.Add(Me.txtNo22_2)
        Me.pnlMain.Controls.Add(Me.txtNo22_1)
        Me.pnlMain.Controls.Add(Me.txtNo21_2)
        Me.pnlMain.Controls.Add(Me.txtNo21_1)
        Me.pnlMain.Controls.Add(Me.txtNo20_1)
        Me.pnlMain.Controls.Add(Me.txtNo19_2)
        Me.pnlMain.Controls.Add(Me.txtNo19_1)
        Me.pnlMain.Controls.Add(Me.txtNo18_2)
        Me.pnlMain.Controls.Add(Me.txtNo18_1)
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
        Me.pnlMain.Controls.Add(Me.txtNo06)
        Me.pnlMain.Controls.Add(Me.txtNo05)
        Me.pnlMain.Controls.Add(Me.txtNo04)
        Me.pnlMain.Controls.SetChildIndex(Me.picReportImage, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo05, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06, 0)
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
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo18_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo18_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo19_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo19_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo20_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo21_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo21_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo22_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo22_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo23_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo23_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo24_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo24_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo25_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo25_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo26_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo26_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo27_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo28_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo28_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo29_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo29_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo30_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo30_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo31_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo31_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo32_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo32_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo33_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo33_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo34_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo34_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo35_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo35_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo35_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo35_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo36_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo36_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo36_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo36_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo37_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo37_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo37_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo37_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo38_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo38_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo38_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo38_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo39_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo39_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo39_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo39_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo40_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo40_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo40_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo40_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo41_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo41_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo41_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo41_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo42_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo42_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo42_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo42_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo43_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo43_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo43_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo43_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo44_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo44_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo44_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo45_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo45_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo45_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo45_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo46_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo46_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo46_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo46_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo47_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo47_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo47_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo47_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo48_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo48_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo48_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo48_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo49_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo49_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo49_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo49_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo50_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo50_2, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo50_3, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo50_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo51_1, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo51_4, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.LabelNo06Kind, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.cboNo06_Kbn, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo02_From, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo02_To, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo21_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo22_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo23_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo28_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo24_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo29_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo30_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo39_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo40_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo41_Kubun, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo42_Kubun, 0)
        '
        'picReportImage
        '
        Me.picReportImage.Image = CType(resources.GetObject("picReportImage.Image"), Object)
        Me.picReportImage.Size = New System.Drawing.Size(801, 1134)
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.Location = New System.Drawing.Point(490, 69)
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(371, 79)
        '
        'txtJigyoNendoFrom
        '
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(371, 57)
        '
        'txtNo04
        '
        Me.txtNo04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtNo04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Invisible, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04.Location = New System.Drawing.Point(261, 189)
        Me.txtNo04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04.Name = "txtNo04"
        Me.txtNo04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Paste, GrapeCity.Win.Input.KeyActions.Paste, GrapeCity.Win.Input.KeyActions.Paste, GrapeCity.Win.Input.KeyActions.Paste, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo04.Size = New System.Drawing.Size(111, 18)
        Me.txtNo04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Invisible, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo04.TabIndex = 4
        Me.txtNo04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo04.Value = Nothing
        '
        'txtNo05
        '
        Me.txtNo05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnMinValue
        Me.txtNo05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Invisible, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.Location = New System.Drawing.Point(261, 218)
        Me.txtNo05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05.Name = "txtNo05"
        Me.txtNo05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Paste, GrapeCity.Win.Input.KeyActions.Paste, GrapeCity.Win.Input.KeyActions.Paste, GrapeCity.Win.Input.KeyActions.Paste, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo05.Size = New System.Drawing.Size(111, 18)
        Me.txtNo05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Invisible, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.TabIndex = 5
        Me.txtNo05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'InitializeComponent() の残り (他のフィールドの初期化) は部分クラスに分割されています
        '
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

End Class
