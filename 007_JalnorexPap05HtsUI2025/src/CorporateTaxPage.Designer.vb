Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

#Region " フィールド "

    Private m_F12KeyDown As Boolean = False 'F12キーが押下されたかを示すフラグ

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' 【HTS】フォームを初期化します
    ''' </summary>
    '''-------------------------------------------------------------------------------
    Public Sub New()

        MyBase.New()

        InitializeComponent()
    End Sub

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHtsHojinSozeiKoka As Framework.UI.JalnorexPanel
    Friend WithEvents lblEn1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine100 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine108 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine110 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine112 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine114 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine123 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine136 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine143 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine150 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine158 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine160 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine162 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine165 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine173 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine197 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine210 As Framework.UI.JalnorexLine
    Friend WithEvents txtZenkiSihonShutsushi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtHojinNendo1_1Kin4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo1_1Kin3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblEn5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEn4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEn3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblEn2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuMinofuzei3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuMinofuzei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKimatsuMinofuzei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKaribaraiKeiriNofu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKaribaraiKeiriNofu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinKeiriNofu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSonkinKeiriNofu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJyutoukinTorikuzusiNofu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJyutoukinTorikuzusiNofu1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblToukiNofuzei As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiHasseizei As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofu6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofu4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofu5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofu3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofu2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuMinozei2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKishuMinozei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofu1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNendo1_1Kin1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblHojinKei As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinKakutei As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTyukan As Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNendo2_2Kin6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_2Kin4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_2Kin5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_2Kin3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_2Kin1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_1Kin4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_1Kin5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_1Kin6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_1Kin3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo2_1Kin1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHojinNendo1_2Kin6 As Framework.UI.JalnorexNumericEditor
End Class
