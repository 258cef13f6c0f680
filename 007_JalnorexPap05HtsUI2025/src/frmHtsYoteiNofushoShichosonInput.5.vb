' Lays out the function-key bar of the parent form for this input page and provides helpers for
' line-breaking text by Shift_JIS byte width, plus an enum of index positions for the payment-slip
' (納付書) fields. InitFunctionButton sets every F and Shift+F key's label and enabled state.
' EnabledFunction and DisabledFunction later switch only F5 on or off. StrCrLfEdit and
' strNoCrLfEdit both first strip existing CrLf, so their output does not depend on any earlier
' breaks.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsYoteiNofushoShichosonInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2

#Region "ファンクションキー制御"

    ''' <summary>
    ''' ファンクションキーの制御　初期化
    ''' </summary>
    Private Sub InitFunctionButton()

        ' The control is looked up by the name "uclBaseFunction" on ParentForm, so this page must
        ' be hosted in a parent form that has a control with that exact name.
        Dim uclBaseFunctionControl As JalnorexFunctionControl = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

        'F1
        uclBaseFunctionControl.F1Enabled = True
        uclBaseFunctionControl.F1KeyText = "ヘルプ"

        'F2
        uclBaseFunctionControl.F2Enabled = True
        uclBaseFunctionControl.F2KeyText = "前へ"

        'F3
        uclBaseFunctionControl.F3Enabled = True
        uclBaseFunctionControl.F3KeyText = "次へ"

        'F4
        uclBaseFunctionControl.F4Enabled = False
        ' F5 starts disabled with empty text here; only EnabledFunction and DisabledFunction
        ' change it afterward.
        uclBaseFunctionControl.F4KeyText = ""

        'F5
        uclBaseFunctionControl.F5Enabled = False
        uclBaseFunctionControl.F5KeyText = ""

        'F6
        uclBaseFunctionControl.F6Enabled = False
        uclBaseFunctionControl.F6KeyText = ""

        'F7
        uclBaseFunctionControl.F7Enabled = False
        uclBaseFunctionControl.F7KeyText = ""

        'F8
        uclBaseFunctionControl.F8Enabled = False
        uclBaseFunctionControl.F8KeyText = ""

        'F9
        uclBaseFunctionControl.F9Enabled = True
        uclBaseFunctionControl.F9KeyText = "出力指示"

        'F10
        uclBaseFunctionControl.F10Enabled = True
        uclBaseFunctionControl.F10KeyText = "確認へ"

        'F11
        uclBaseFunctionControl.F11Enabled = False
        uclBaseFunctionControl.F11KeyText = ""

        'F12
        uclBaseFunctionControl.F12Enabled = True
        uclBaseFunctionControl.F12KeyText = "終了"

        'SF1
        uclBaseFunctionControl.SF1Enabled = True
        uclBaseFunctionControl.SF1KeyText = "項目ﾍﾙﾌﾟ"

        'SF2
        uclBaseFunctionControl.SF2Enabled = False
        uclBaseFunctionControl.SF2KeyText = ""

        'SF3
        uclBaseFunctionControl.SF3Enabled = False
        uclBaseFunctionControl.SF3KeyText = ""

        'SF4
        uclBaseFunctionControl.SF4Enabled = False
        uclBaseFunctionControl.SF4KeyText = ""

        'SF5
        uclBaseFunctionControl.SF5Enabled = False
        uclBaseFunctionControl.SF5KeyText = ""

        'SF6
        uclBaseFunctionControl.SF6Enabled = False
        uclBaseFunctionControl.SF6KeyText = ""

        'SF7
        uclBaseFunctionControl.SF7Enabled = False
        uclBaseFunctionControl.SF7KeyText = ""

        'SF8
        uclBaseFunctionControl.SF8Enabled = False
        uclBaseFunctionControl.SF8KeyText = ""

        'SF9
        uclBaseFunctionControl.SF9Enabled = False
        uclBaseFunctionControl.SF9KeyText = ""

        'SF10
        uclBaseFunctionControl.SF10Enabled = False
        uclBaseFunctionControl.SF10KeyText = ""

        'SF11
        uclBaseFunctionControl.SF11Enabled = False
        uclBaseFunctionControl.SF11KeyText = ""

        'SF12
        uclBaseFunctionControl.SF12Enabled = True
        uclBaseFunctionControl.SF12KeyText = "全終了"

    End Sub

    Private Sub EnabledFunction()
        ' Unlike InitFunctionButton, this uses the UclBaseFunction member and returns silently
        ' when it is Nothing, so it can be called before the bar exists.
        If IsNothing(UclBaseFunction) Then Exit Sub
        '方針･上書切替
        UclBaseFunction.F5KeyText = "上書切替"
        UclBaseFunction.F5Enabled = True
    End Sub

    Private Sub DisabledFunction()
        If IsNothing(UclBaseFunction) Then Exit Sub
        '方針･上書切替
        UclBaseFunction.F5KeyText = ""
        UclBaseFunction.F5Enabled = False
    End Sub

#End Region

    Private Function StrCrLfEdit(ByVal str As String, ByVal maxLen As Integer) As String

        Dim cr_lf As String = vbCrLf

        Dim sjis_enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
        Dim sz_len As Integer = 0

        ' Existing CrLf pairs are removed first, so re-editing already broken text does not add a
        ' second break; str must not be Nothing, or Replace throws.
        Dim tmp_str As String = str.Replace(cr_lf, "")

        For i As Integer = 1 To Len(tmp_str)
            ' Widths are counted in Shift_JIS bytes, so half-width characters add 1 and full-width
            ' ones add 2. For example, with "ABCあい" and maxLen 4, the running total is 1, 2, 3,
            ' then 5 at "あ".
            sz_len += sjis_enc.GetBytes(Mid(tmp_str, i, 1)).Length()
            If maxLen < sz_len Then
                ' At most one break is inserted, before the first character that pushes the total
                ' past maxLen: "ABCあい" with maxLen 4 becomes "ABC" + CrLf + "あい". The text after
                ' the break is not checked again. With maxLen 0 or less, the result starts with
                ' CrLf.
                tmp_str = Mid(tmp_str, 1, i - 1) + cr_lf + Mid(tmp_str, i, Len(tmp_str) - i + 1)
                Return tmp_str
            End If
        Next
        ' Reached when the whole text fits, including the empty string, which comes back empty.
        Return tmp_str

    End Function

    Private Function strNoCrLfEdit(ByVal str As String) As String

        Dim cr_lf As String = vbCrLf

        Return str.Replace(cr_lf, "")

    End Function

    '納付書のインデックス列挙体
    Public Enum strNofusho
        TodofukenName        'Index = 0
        Sicyousonmei           'Index = 1
        Sicyousonkoodo         'Index = 2
        Kouzabango           'Index = 3
        Kanyuusya            'Index = 4
        Syorizigou            'Index = 5
        NofuKanriNumber       'Index = 6
        Houzinzeiwarigaku  'Index = 7
        Kintouwarigaku   'Index = 8
        Entaikin  'Index = 9
        Koumokumei          'Index = 10
        Goukei       'Index = 11
        Ginkoumei               'Index = 12
        Sitenmei        'Index = 13
        Yuubinbangou  'Index = 14
        Torimatomekyoku 'Index = 15
    End Enum
End Class
