' Keeps the row layout of the sheet shtKintoShokyaku as enums, tests whether the input data holds
' any entered value, and fills the applicable-article cells from a guide dialog. CheckData goes
' through the Kinto detail table and then the Ichiji detail table, stopping at the first field
' that holds a value, and reports True only when nothing was entered. CallTekiyogakuJokoGuide
' remembers the active cell, shows the guide modally and ends cell editing. On OK it writes the
' chosen article into sheet rows 11 and 12, relative to the remembered column, and sends its row
' 12 writes through SetSheetDBValue. It also stores the sub number in KubunNumberSub and sets the
' sheet's Modified flag.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Common2.Service
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common.Share
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Gsk.Data

Partial Public Class frmHtsB16x06_2
    Inherits frmHtsTreePageBase

#Region "定数定義"
    ''' <summary>
    ''' Entry modes for the sheet: Meisai is 0 and Total takes the implicit next value, 1.
    ''' </summary>
    Private Enum InputMethodKbn
        Meisai = 0      '明細記入
        Total           '合計記入
    End Enum

    ''' <summary>
    ''' Sheet row numbers for each Kinto detail item and Ichiji item, so cells can be addressed by
    ''' name. Numbering starts at 1, and no member takes 31, so the Ichiji items begin at 32.
    ''' </summary>
    Private Enum MeisaiRow
        rowInputMethodKbn = 1                       '記入方法
        rowRoundKbn = 2
        rowShisanShurui = 3
        rowShishutsuGengo = 4
        rowShishutsuGaku = 5
        rowShokyakuTsuki = 6
        rowTokiTsuki = 7
        rowZenkiShokyakuGaku = 8
        rowZenkiShokyakuTuki = 9
        rowTokiShokyakuLimit = 10
        rowTekiyoJoKoKubunNumber = 11
        rowTekiyoJoKo = 12
        rowTekiyoJoKoShokyakuRitsu = 13
        rowSpecialShokyakuLimitGakuSoto = 14
        rowSpecialShokyakuLimitGaku = 15
        rowZenkiKurikoshiFusokuGaku = 16
        rowTokiShokyakuLimitGakuTotal = 17
        rowTokiShokyakuGaku = 18
        rowShokyakuFusokuGaku = 19
        rowShokyakuChokaGaku = 20
        rowZenkiKurikoshiGakuSoto = 21
        rowZenkiKurikoshiGaku = 22
        rowTokiKurikoshiGaku = 23
        rowYokukiKurikoshiGaku = 24
        rowYokukiKurikoshiFusokuGaku = 25
        rowTokiKirisuteFusokuGaku = 26
        rowSashihikiYokukiKurikoshiGaku = 27
        rowYokukiKurikoshiFusokuGakuZenki = 28
        rowYokukiKurikoshiFusokuGakuToki = 29
        rowGappeiShokyakuFusokuGaku = 30
        ''' <summary>
        ''' Rows 32 to 37 hold the Ichiji items that CheckData reads from the Ichiji table.
        ''' </summary>
        rowIchijiShisanShurui = 32
        rowIchijiShishutsuGaku = 33
        rowIchijiZenkiShokyakuGakuSoto = 34
        rowIchijiZenkiShokyakuGaku = 35
        rowIchijiTokiShokyakuGaku = 36
        rowIchijiKimatsuChoboGaku = 37
    End Enum

    ''' <summary>
    ''' Rows that hold totals. Each value equals the MeisaiRow number of the matching item, so both
    ''' enums address the same sheet rows: 5 is both rowShishutsuGaku and rowKintoShishutsuTotal,
    ''' and 33 is both rowIchijiShishutsuGaku and rowIchijiShishutsuTotal.
    ''' </summary>
    Private Enum TotalRow
        rowKintoShishutsuTotal = 5
        rowKintoTokiShokyakuLimitTotal = 10
        rowKintoSpecialShokyakuLimitGakuTotalSoto = 14
        rowKintoSpecialShokyakuLimitGakuTotal = 15
        rowKintoZenkiKurikoshiFusokuGakuTotal = 16
        rowKintoTokiShokyakuLimitGakuTotalTotal = 17
        rowKintoTokiShokyakuTotal = 18
        rowKintoShokyakuFusokuTotal = 19
        rowKintoShokyakuChokaTotal = 20
        rowKintoZenkiKurikoshiTotalSoto = 21
        rowKintoZenkiKurikoshiTotal = 22
        rowKintoTokiKurikoshiTotal = 23
        rowKintoYokukiKurikoshiTotal = 24
        rowKintoYokukiKurikoshiFusokuGakuTotal = 25
        rowKintoTokiKirisuteFusokuGakuTotal = 26
        rowKintoSashihikiYokukiKurikoshiGakuTotal = 27
        rowKintoYokukiKurikoshiFusokuGakuZenkiTotal = 28
        rowKintoYokukiKurikoshiFusokuGakuTokiTotal = 29
        rowKintoGappeiShokyakuFusokuGakuTotal = 30
        rowIchijiShishutsuTotal = 33
        rowIchijiZenkiShokyakuTotalSoto = 34
        rowIchijiZenkiShokyakuTotal = 35
        rowIchijiTokiShokyakuTotal = 36
        rowIchijiKimatsuChoboTotal = 37
    End Enum
#End Region

    'シート上に一覧表示される種別を保持

#Region "事前処理・事後処理"
#Region "処理を上書きするメソッド"

#Region "データチェック"
    ''' <summary>
    ''' データチェック
    ''' </summary>
    Private Function CheckData(ByVal data As HtsShinkokushoInputData) As Boolean

        '-----------------------------
        'htsB16x06_2_KintoMeisai
        '-----------------------------
        Dim row As Integer
        ' Every Kinto detail row must be blank: the flag-like fields must be null, the text fields
        ' must equal String.Empty, and the numbers must come out as 0 after NullReplace. If the
        ' table has no rows, this loop does nothing.
        For row = 0 To data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai.Count - 1

            '記入方法区分
            If Not data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).IsInputMethodKbnNull Then
                ' Any single non-blank field ends the whole check with False, and no later field
                ' or row is examined.
                Return False
            End If

            '端数処理区分
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).RoundKbn.Equals(String.Empty) = False Then
                ' Text fields are compared with String.Empty exactly, so a value made only of
                ' spaces counts as entered and returns False.
                Return False
            End If

            '資産の種類
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ShisanShurui.Equals(String.Empty) = False Then
                Return False
            End If

            '支出年月
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).IsShishutsuGengoNull = False Then
                ' For the spending era only nullness is tested, not the value, so any stored era
                ' makes the data count as entered.
                Return False
            End If

            '支出金額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ShishutsuGaku) <> 0 Then
                ' Amounts are compared after NDec, so an explicit 0 passes this test as well. A
                ' row holding only zeros still counts as blank.
                Return False
            End If

            '償却月数
            If NullReplace.NInt(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ShokyakuTsuki) <> 0 Then
                ' Month counts go through NInt instead of NDec, but the same zero rule applies.
                Return False
            End If

            '当期の月数
            If NullReplace.NInt(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TokiTsuki) <> 0 Then
                Return False
            End If

            '当期償却限度額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TokiShokyakuLimit) <> 0 Then
                Return False
            End If

            '当期償却限度額区分
            If Not data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).IsTokiShokyakuLimitKbnNull Then
                ' As with InputMethodKbn, the limit flag is tested only for null.
                Return False
            End If

            '適用条項区分番号
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).KubunNumber.Equals(String.Empty) = False Then
                Return False
            End If

            '適用条項（条）
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TekiyoJo.Equals(String.Empty) = False Then
                Return False
            End If

            '適用条項（条２）
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TekiyoJo2.Equals(String.Empty) = False Then
                Return False
            End If

            '適用条項（項）
            If data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TekiyoKo.Equals(String.Empty) = False Then
                Return False
            End If

            '適用条項の償却割合
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TekiyoJoKoShokyakuRitsu) <> 0 Then
                Return False
            End If

            '特別償却限度額（外書）
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).SpecialShokyakuLimitGakuSoto) <> 0 Then
                Return False
            End If

            '特別償却限度額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).SpecialShokyakuLimitGaku) <> 0 Then
                Return False
            End If

            '前期から繰り越した特別償却不足額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ZenkiKurikoshiFusokuGaku) <> 0 Then
                Return False
            End If

            '当期償却限度額の合計
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TokiShokyakuLimitGakuTotal) <> 0 Then
                Return False
            End If

            '当期償却額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TokiShokyakuGaku) <> 0 Then
                Return False
            End If

            '償却不足額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ShokyakuFusokuGaku) <> 0 Then
                Return False
            End If

            '償却超過額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ShokyakuChokaGaku) <> 0 Then
                Return False
            End If

            '前期からの繰越額（外書）
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ZenkiKurikoshiGakuSoto) <> 0 Then
                Return False
            End If

            '前期からの繰越額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ZenkiKurikoshiGaku) <> 0 Then
                Return False
            End If

            '当期繰越額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TokiKurikoshiGaku) <> 0 Then
                Return False
            End If

            '翌期への繰越額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).YokukiKurikoshiGaku) <> 0 Then
                Return False
            End If

            '翌期に繰り越す特別償却不足額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).YokukiKurikoshiFusokuGaku) <> 0 Then
                Return False
            End If

            '当期において切り捨てる特別償却不足額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).TokiKirisuteFusokuGaku) <> 0 Then
                Return False
            End If

            '差引翌期への繰越額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).SashihikiYokukiKurikoshiGaku) <> 0 Then
                Return False
            End If

            '翌期に繰り越す特別償却不足額の内訳（前期分）
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).YokukiKurikoshiFusokuGakuZenki) <> 0 Then
                Return False
            End If

            '翌期に繰り越す特別償却不足額の内訳（当期分）
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).YokukiKurikoshiFusokuGakuToki) <> 0 Then
                Return False
            End If

            '合併等特別償却不足額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).GappeiShokyakuFusokuGaku) <> 0 Then
                Return False
            End If

            '前期までの償却額
            If NullReplace.NDec(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ZenkiShokyakuGaku) <> 0 Then
                ' These two sit on sheet rows 8 and 9 but are checked last. The order does not
                ' change the result, because any hit returns False.
                Return False
            End If

            '前期までの償却月数
            If NullReplace.NInt(data.HtsB16x06KintoMeisaiData.M_HtsB16x06KintoMeisai(row).ZenkiShokyakuTuki) <> 0 Then
                Return False
            End If

        Next

        '-------------------
        'htsB16x06_2_Ichiji
        '-------------------
        For row = 0 To data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai.Count - 1
            '一時償却額等
            '[32,1]資産種類
            If data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(row).ShisanShurui.Equals(String.Empty) = False Then
                ' The Ichiji loop is reached only after every Kinto row has passed. Here too, any
                ' non-empty text or nonzero amount returns False at once.
                Return False
            End If

            '[33,1]支出金額
            If NullReplace.NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(row).ShishutsuGaku) <> 0 Then
                Return False
            End If

            '[34,1]前期までの償却額（外書）
            If NullReplace.NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(row).ZenkiShokyakuGakuSoto) <> 0 Then
                Return False
            End If

            '[35,1]前期までの償却額
            If NullReplace.NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(row).ZenkiShokyakuGaku) <> 0 Then
                Return False
            End If

            '[36,1]当期償却額
            If NullReplace.NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(row).TokiShokyakuGaku) <> 0 Then
                Return False
            End If

            '[37,1]期末帳簿価額
            If NullReplace.NDec(data.HtsB16x06IchijiMeisaiData.M_HtsB16x06IchijiMeisai(row).KimatsuChoboGaku) <> 0 Then
                Return False
            End If
        Next

        ' True means both tables are blank, and this includes the case where both tables have zero
        ' rows.
        Return True
    End Function
#End Region

#End Region

#Region "適用条項ガイド"
    ''' <summary>
    ''' 適用条項ガイドを表示し、選択された条項をシートにセットする
    ''' </summary>
    Private Function CallTekiyogakuJokoGuide() As Boolean

        ' ガイド表示

        Dim frmCmmTekiyogakuJokoGuide As New frmCmmTekiyogakuJokoGuide
        Dim drSelect As DialogResult = DialogResult.Cancel
        ' The active position is captured before the dialog opens. All later cell writes are
        ' placed relative to this column, so they land next to the cell the user started from.
        Dim ap As GrapeCity.Win.ElTabelle.Position = shtKintoShokyaku.ActivePosition
        ' The call kind, the method kind and the guide data are all set before ShowDialog, so the
        ' guide has them when it opens.
        frmCmmTekiyogakuJokoGuide.CallFormKbn = frmCmmTekiyogakuJokoGuide.CallFormKind.ContWedge
        frmCmmTekiyogakuJokoGuide.ShokyakuMethodKbn = frmCmmTekiyogakuJokoGuide.ShokyakuMethodKind.DecliningBalance
        frmCmmTekiyogakuJokoGuide.CmmTekiyogakuJokoGuide = ShinkokushoInputData.CmmTekiyogakuJokoGuideData

        ' The guide is shown modally through FormController with TreeBase as its owner. Its result
        ' decides whether any cell is written.
        drSelect = FormController.Instance.ShowDialog(frmCmmTekiyogakuJokoGuide, TreeBase, Nothing)
        '新しいセルにフォーカスを移すためにダミーのキーを送る
        shtKintoShokyaku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEditMode)

        ' On any result other than OK nothing is written, KubunNumberSub stays as it was, and the
        ' Modified flag is left unchanged.
        If drSelect = DialogResult.OK Then

            ' The entry the user picked supplies the area number, its sub number and the three
            ' article parts.
            Dim row As Common2.Data.CmmTekiyogakuJokoGuideData.M_CmmTekiyogakuJokoGuideRow = frmCmmTekiyogakuJokoGuide.SelectTekiyogakuJokoGuide

            ' Row 11 is MeisaiRow.rowTekiyoJoKoKubunNumber. The area number goes one column to the
            ' right of the starting cell. It is written straight to the sheet with an overflow
            ' message, not through SetSheetDBValue.
            shtKintoShokyaku.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ap.Column + 1, 11), row.NKubunNumber, False, False, "オーバーフローが発生しました。")

            ' The sub number is kept outside the sheet, in KubunNumberSub. Its index is the
            ' current column divided by MeisaiColumnCount using integer division, so with a block
            ' width of 4, column 9 maps to index 2.
            KubunNumberSub(shtKintoShokyaku.ActivePosition.Column \ MeisaiColumnCount) = row.NKubunNumberSub

            ' Row 12 is MeisaiRow.rowTekiyoJoKo. Each part that is present gets the 第 prefix. An
            ' empty part writes DBNull, so a value left from an earlier selection is cleared.
            If row.TekiyojokoJo.Equals(String.Empty) = False Then
                SetSheetDBValue(ap.Column, 12, "第" & row.TekiyojokoJo)
            Else
                SetSheetDBValue(ap.Column, 12, DBNull.Value)
            End If
            If row.TekiyojokoJoKo.Equals(String.Empty) = False Then
                ' The second part goes two columns right of the starting cell. Its value is the
                ' first element returned by StringDivide with arguments 1 and 10. The column
                ' between them is not written here.
                SetSheetDBValue(ap.Column + 2, 12, Jalnorex.Pap05.Framework.Library.Strings.StringDivide(row.TekiyojokoJoKo, 1, 10)(0))
            Else
                SetSheetDBValue(ap.Column + 2, 12, DBNull.Value)
            End If
            If row.TekiyoJokoKo.Equals(String.Empty) = False Then
                ' The third part goes three columns right of the starting cell.
                SetSheetDBValue(ap.Column + 3, 12, "第" & row.TekiyoJokoKo)
            Else
                SetSheetDBValue(ap.Column + 3, 12, DBNull.Value)
            End If
            ' The flag is set only after a selection has been written, so a cancelled guide never
            ' marks the sheet as changed.
            shtKintoShokyaku.Modified = True

            ' True tells the caller that rows 11 and 12 were filled from the guide.
            Return True
        Else
            ' False means the guide closed without OK and the sheet was left untouched.
            Return False
        End If

    End Function

    ''' <summary>
    ''' Writes one cell of shtKintoShokyaku, chosen by column and row number, and chooses the write
    ''' path by the value's type.
    ''' </summary>
    Private Sub SetSheetDBValue(ByVal col As Integer, ByVal row As Integer, ByVal val As Object)
        ' Exceptionがでるため、DateTime と一旦分ける
        If Not val Is Nothing AndAlso (TypeOf val Is DateTime) Then
            ' Only a non-Nothing DateTime takes this path, assigning the cell's Value directly.
            shtKintoShokyaku(col, row).Value = val
        Else
            ' Every other value, including Nothing, strings and DBNull.Value, goes through the
            ' sheet controller's SetDBValue at the same position.
            shtKintoShokyaku.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(col, row), val)
        End If
    End Sub
#End Region

#End Region

End Class
