' Manages the sheet of foreign-tax detail entries: one block of columns per detail, with the fixed
' row layout given by MeisaiSheetRow. GetDataB06x04Meisai rebuilds M_HtsB06x04Meisai from the
' sheet, reading each block's values and, for overwritable amounts, an overwrite flag taken from
' the cell's write-only state. CalcControl and CalcBeppyo send ShinkokushoInputData as a DataSet
' to HtsB06x04CalcLogicGW and copy the result back. CalcBeppyo also pulls the screen into the data
' first and pushes the result back to the screen afterwards. ValidDateBySheet checks the three
' date rows and runs CalcBeppyo only when the check passes on a modified sheet. The remaining
' helpers set function-key labels and enabled state, and open the item guide that matches the kind
' requested.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.ElTabelle
Imports Shin = Jalnorex.Pap05.Hts.Data2025.HtsB06x04MeisaiData

''' <summary>
''' 外国税額の控除額の計算書(国等により課された税)のクラス
''' </summary>
Partial Public Class frmHtsB06x04
    Inherits frmHtsTreePageBase

#Region " メンバー宣言 "

#End Region

#Region " 定数 "

    ''' <summary>
    ''' セルの状態を示す列挙体
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum CellState

        ''' <summary>
        ''' 未設定
        ''' </summary>
        ''' <remarks></remarks>
        Unset = -1

        ''' <summary>
        ''' 手動入力
        ''' </summary>
        ''' <remarks></remarks>
        Shudo

        ''' <summary>
        ''' 連動上書き
        ''' </summary>
        ''' <remarks></remarks>
        RendoUwagaki

    End Enum

    ''' <summary>
    ''' 日付シートの列インデックスを示す列挙体
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ColumnIndexDate
        ''' <summary>
        ''' 元号
        ''' </summary>
        Era = 0
        ''' <summary>
        ''' 年
        ''' </summary>
        Year = 2
        ''' <summary>
        ''' 月
        ''' </summary>
        Month = 4
        ''' <summary>
        ''' 日
        ''' </summary>
        Day = 6
    End Enum

    ''' <summary>
    ''' 時系列明細（所得税）シートの行インデックスを示す列挙体
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum MeisaiSheetRow
        ''' <summary>
        ''' 列番号
        ''' </summary>
        ColumnNumber
        ''' <summary>
        ''' 国名
        ''' </summary>
        CountryName
        ''' <summary>
        ''' 所得種類
        ''' </summary>
        ShotokuShurui
        ''' <summary>
        ''' 税目
        ''' </summary>
        ZeiShumoku
        ''' <summary>
        ''' 納付確定日
        ''' </summary>
        NofuKakuteibi
        ''' <summary>
        ''' 源泉徴収票添付区分
        ''' </summary>
        GensenShinkokuFukaKbn
        ''' <summary>
        ''' 事業年度・課税期間（開始日）
        ''' </summary>
        JigyoNendoCalcKikanFrom
        ''' <summary>
        ''' 事業年度・課税期間(終了日）
        ''' </summary>
        JigyoNendoCalcKikanTo
        ''' <summary>
        ''' 円への換算レート
        ''' </summary>
        YenExchangeRate
        ''' <summary>
        ''' 納付額(外貨）に対する課税標準金額通貨単位
        ''' </summary>
        NofuForeignKazeiHyojunCurrencyName
        ''' <summary>
        ''' 納付額(外貨)に対する課税標準金額
        ''' </summary>
        NofuForeignKazeiHyojun
        ''' <summary>
        ''' 納付額(外貨)に対する税率
        ''' </summary>
        NofuForeignZeiritsu
        ''' <summary>
        ''' 納付額(外貨)に対する税額
        ''' </summary>
        NofuForeignZeigaku
        ''' <summary>
        ''' 納付額(外貨)に対する税額控除額
        ''' </summary>
        NofuForeignZeigakuKojo
        ''' <summary>
        ''' 納付額(外貨)に対する納付税額（円）
        ''' </summary>
        NofuForeignNofuZeigaku
        ''' <summary>
        ''' みなし額(外貨)に対する基礎控除後所得金額
        ''' </summary>
        MinashiForeigKisoJoyaku
        ''' <summary>
        ''' みなし額(外貨)に対する課税標準金額
        ''' </summary>
        MinashiForeignKaziHyojun
        ''' <summary>
        ''' みなし額(外貨)に対する税率
        ''' </summary>
        MinashiForeignZeiritsu
        ''' <summary>
        ''' みなし額(外貨)に対する税額
        ''' </summary>
        MinashiForeignZeigaku
        ''' <summary>
        ''' みなし額(外貨)に対する税額控除額
        ''' </summary>
        MinashiForeignZeigakuKojo
        ''' <summary>
        ''' みなし額(外貨)に対する納付税額（円）
        ''' </summary>
        MinashiForeignNofuZeigaku
        ''' <summary>
        ''' みなし額(外貨)に対する法人税額（円）
        ''' </summary>
        MinashiForeignHojinZeigaku
        ''' <summary>
        ''' 控除対象となる外国控除法人税額（外貨）
        ''' </summary>
        KojoTaishoForeignHojinZeigaku
        ''' <summary>
        ''' 控除対象となる外国控除法人税額
        ''' </summary>
        KojoTaishoForeignKojoHojinzeiGaku
        ''' <summary>
        ''' 控除対象となる外国納付額（外貨）の上段額
        ''' </summary>
        KojoTaishoForeignNofuUp
        ''' <summary>
        ''' 控除対象となる外国納付額（外貨）の下段額
        ''' </summary>
        KojoTaishoForeignNofuDown
        ''' <summary>
        ''' 控除対象となる外国税額のみなし額の上段額
        ''' </summary>
        KojoTaishoForeignMinashiUp
        ''' <summary>
        ''' 控除対象となる外国税額のみなし額の下段額
        ''' </summary>
        KojoTaishoForeignMinashiDown
        ''' <summary>
        ''' 二重課税の範囲内 納付額（外貨）の外国税額の額
        ''' </summary>
        ForeignIdoNofuZogenKingaku
        ''' <summary>
        ''' 二重課税の範囲内 納付額（外貨）の外国税額の控除額1上段額
        ''' </summary>
        ForeignIdoNofuZogenKingakuCalc1Up
        ''' <summary>
        ''' 二重課税の範囲内 納付額（外貨）の外国税額の控除額1下段額
        ''' </summary>
        ForeignIdoNofuZogenKingakuCalc1Down
        ''' <summary>
        ''' 二重課税の範囲内 納付額（外貨）の外国税額の控除額2上段額
        ''' </summary>
        ForeignIdoNofuZogenKingakuCalc2Up
        ''' <summary>
        ''' 二重課税の範囲内 納付額（外貨）の外国税額の控除額下段
        ''' </summary>
        ForeignIdoNofuZogenKingakuCalc2Down
        ''' <summary>
        ''' 二重課税の範囲内 みなし額（外貨）の外国税額の額
        ''' </summary>
        ForeignIdoMinashiZogenKingaku
        ''' <summary>
        ''' 二重課税の範囲内 みなし額（外貨）の外国税額の控除額1上段額
        ''' </summary>
        ForeignIdoMinashiZogenKingakuCalc1Up
        ''' <summary>
        ''' 二重課税の範囲内 みなし額（外貨）の外国税額の控除額1下段額
        ''' </summary>
        ForeignIdoMinashiZogenKingakuCalc1Down
        ''' <summary>
        ''' 二重課税の範囲内 みなし額（外貨）の外国税額の控除額2上段額
        ''' </summary>
        ForeignIdoMinashiZogenKingakuCalc2Up
        ''' <summary>
        ''' 二重課税の範囲内 みなし額（外貨）の外国税額の控除額2下段額
        ''' </summary>
        ForeignIdoMinashiZogenKingakuCalc2Down
        ''' <summary>
        ''' 日付の行（元号・年・月・日を入力する行）：納付確定日
        ''' </summary>
        Nen = NofuKakuteibi
        ''' <summary>
        ''' 日付の行：事業年度・課税期間（開始日）
        ''' </summary>
        Tsuki = JigyoNendoCalcKikanFrom
        ''' <summary>
        ''' 日付の行：事業年度・課税期間（終了日）
        ''' </summary>
        Hi = JigyoNendoCalcKikanTo
        ''' <summary>
        ''' 通貨単位（ガイド入力の行）
        ''' </summary>
        TsukaTani = NofuForeignKazeiHyojunCurrencyName
        ''' <summary>
        ''' 通貨単位で表した金額（納付額(外貨)に対する課税標準金額）
        ''' </summary>
        TsukaTaniKingaku = NofuForeignKazeiHyojun
        ''' <summary>
        ''' 上書き入力できる計算結果の行：納付額(外貨)に対する税額
        ''' </summary>
        KojoTaishoForeignNofuCalc = NofuForeignZeigaku
        ''' <summary>
        ''' 上書き入力できる計算結果の行：みなし納付額(外貨)に対する税額
        ''' </summary>
        KojoMinashiTaishoForeign = MinashiForeignZeigaku
        ''' <summary>
        ''' 上書き入力できる計算結果の行：課税標準額に対する法人税の額
        ''' </summary>
        KojoMinashiTaishoTokteiInvest = KojoTaishoForeignKojoHojinzeiGaku
        ''' <summary>
        ''' 上書き区分を持つセルの行（区分は各金額のセルの状態で持つ）
        ''' </summary>
        NofuForeignZeigakuKbn = NofuForeignZeigaku
        ''' <summary>
        ''' These Kbn members add no rows. Each one has the same value as its amount row
        ''' (MinashiForeignZeigakuKbn is 17, the same as MinashiForeignZeigaku), so code that works
        ''' by row index cannot tell a Kbn member from its amount row.
        ''' </summary>
        MinashiForeignZeigakuKbn = MinashiForeignZeigaku
        KojoTaishoForeignKojoHojinzeiGakuKbn = KojoTaishoForeignKojoHojinzeiGaku
        KojoTaishoForeignNofuUpKbn = KojoTaishoForeignNofuUp
        KojoTaishoForeignMinashiUpKbn = KojoTaishoForeignMinashiUp
        ''' <summary>
        ''' The Calc1Up and Calc2Up aliases point at the upper-line rows 28, 30, 33 and 35. The
        ''' matching Down rows have no Kbn alias and are not read by GetDataB06x04Meisai.
        ''' </summary>
        ForeignIdoNofuZogenKingakuCalc1UpKbn = ForeignIdoNofuZogenKingakuCalc1Up
        ForeignIdoNofuZogenKingakuCalc2UpKbn = ForeignIdoNofuZogenKingakuCalc2Up
        ForeignIdoMinashiZogenKingakuCalc1UpKbn = ForeignIdoMinashiZogenKingakuCalc1Up
        ForeignIdoMinashiZogenKingakuCalc2UpKbn = ForeignIdoMinashiZogenKingakuCalc2Up
    End Enum

#End Region

#Region " メンバメソッド "

#Region " データセットデータテーブルセット処理 "

    ''' <summary>
    ''' 時系列明細（所得税）に表示されている内容からデータセットを作成します。
    ''' </summary>
    ''' <param name="isPageSelect">欄移動ボタンから呼ばれた処理か否か</param>
    Private Sub GetDataB06x04Meisai(ByVal isPageSelect As Boolean)

        ' すべての編集を解除
        shtMeisai.KeyAction(KeyAction.CancelEditing)

        ' A fresh row object is created into this variable on each pass, so no values carry over
        ' from the previous block.
        Dim meisai As Shin.M_HtsB06x04MeisaiRow

        ' Only .MaxColumns is read through the With block; the other calls name shtMeisai
        ' explicitly.
        With shtMeisai

            ' データセットを初期化
            ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.Clear()

            ' Counts only the rows actually added, so MeisaiID stays contiguous from 0 even when
            ' blank blocks are skipped. With three blocks starting at 8, 8+MeisaiColumnCount and
            ' 8+2*MeisaiColumnCount, where the middle one is blank and isPageSelect is True, the
            ' IDs are 0 and 1. Inside a block, values sit at pos or pos+1 depending on the row.
            ' Dates use pos, pos+2, pos+4 and pos+6 for era, year, month and day, so the block at
            ' 8 reads its date from columns 8, 10, 12 and 14.
            Dim intMeisaiId As Integer = 0

            ' １列目にセットする内容を調べる
            For pos As Integer = 8 To .MaxColumns - 1 Step MeisaiColumnCount

                ' 空白の列は読み飛ばす
                If isPageSelect = True AndAlso IsBlankMeisai(pos) Then Continue For

                ' データを格納
                meisai = ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.NewM_HtsB06x04MeisaiRow
                ' Reached for every block unless isPageSelect is True and the block is blank. When
                ' the call is not a page move, empty blocks also become rows.
                meisai.JimushoID = UserContext.JimushoID
                meisai.NaibuID = UserContext.Komonsaki.NaibuID
                ' MeisaiID is the block's position among the added rows, not its column index.
                meisai.MeisaiID = intMeisaiId

                '国名
                meisai.NCountryName = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.CountryName))
                '所得種類
                meisai.NShotokuShurui = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.ShotokuShurui))
                '税目
                meisai.NZeiShumoku = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.ZeiShumoku))
                '納付確定日
                meisai.NNofuKakuteibi = HtsCommon.GetNDateValue(shtMeisai, MeisaiSheetRow.NofuKakuteibi, pos, pos + ColumnIndexDate.Year, pos + ColumnIndexDate.Month, pos + ColumnIndexDate.Day)
                '源泉徴収票添付区分
                meisai.NGensenShinkokuFukaKbn = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.GensenShinkokuFukaKbn))
                '事業年度・課税期間（開始日）
                meisai.NJigyoNendoCalcKikanFrom = HtsCommon.GetNDateValue(shtMeisai, MeisaiSheetRow.JigyoNendoCalcKikanFrom, pos, pos + ColumnIndexDate.Year, pos + ColumnIndexDate.Month, pos + ColumnIndexDate.Day)
                '事業年度・課税期間（終了日）
                meisai.NJigyoNendoCalcKikanTo = HtsCommon.GetNDateValue(shtMeisai, MeisaiSheetRow.JigyoNendoCalcKikanTo, pos, pos + ColumnIndexDate.Year, pos + ColumnIndexDate.Month, pos + ColumnIndexDate.Day)
                '円への換算レート
                meisai.NYenExchangeRate = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.YenExchangeRate))
                '納付額（外貨）に対する課税標準金額通貨単位
                meisai.NNofuForeignKazeiHyojunCurrencyName = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.NofuForeignKazeiHyojunCurrencyName))
                '納付額（外貨）に対する課税標準金額
                meisai.NNofuForeignKazeiHyojun = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.NofuForeignKazeiHyojun))
                '納付額（外貨）に対する税率
                meisai.NNofuForeignZeiritsu = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.NofuForeignZeiritsu))
                '納付額（外貨）に対する税額
                meisai.NNofuForeignZeigaku = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.NofuForeignZeigaku))
                ' The overwrite flag comes from IsCellWriteOnly on the same cell as the amount, so
                ' the flag lives in the cell's state rather than in its own column. The value and
                ' the flag must always use the same Position.
                meisai.NofuForeignZeigakuKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos, MeisaiSheetRow.NofuForeignZeigaku))
                ' 納付額（外貨）に対する税額控除額
                meisai.NNofuForeignZeigakuKojo = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.NofuForeignZeigakuKojo))
                'みなし額（外貨)に対する基礎控除後所得金額
                meisai.NMinashiForeigKisoJoyaku = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.MinashiForeigKisoJoyaku))
                ' みなし額(外貨)に対する課税標準金額
                meisai.NMinashiForeignKaziHyojun = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.MinashiForeignKaziHyojun))
                ' みなし額(外貨)に対する税率
                meisai.NMinashiForeignZeiritsu = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.MinashiForeignZeiritsu))
                ' みなし額(外貨)に対する税額
                meisai.NMinashiForeignZeigaku = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.MinashiForeignZeigaku))
                ' Same pairing as for the payment amount: the value and its flag both come from
                ' the MinashiForeignZeigaku cell at pos.
                meisai.MinashiForeignZeigakuKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos, MeisaiSheetRow.MinashiForeignZeigaku))
                ' みなし額(外貨)に対する税額控除額
                meisai.NMinashiForeignZeigakuKojo = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.MinashiForeignZeigakuKojo))
                ' 控除対象となる外国控除法人税額
                meisai.NKojoTaishoForeignKojoHojinzeiGaku = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.KojoTaishoForeignKojoHojinzeiGaku))
                ' Reads the flag from column pos, the same cell whose value is read on the line
                ' above.
                meisai.KojoTaishoForeignKojoHojinzeiGakuKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos, MeisaiSheetRow.KojoTaishoForeignKojoHojinzeiGaku))
                ' 控除対象となる外国納付額（外貨） 上段
                meisai.NKojoTaishoForeignNofuUp = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.KojoTaishoForeignNofuUp))
                ' The upper-line amounts are read at pos+1, and their flags must use pos+1 as
                ' well. Moving the value to another column without moving the flag would record
                ' the state of the wrong cell.
                meisai.KojoTaishoForeignNofuUpKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos + 1, MeisaiSheetRow.KojoTaishoForeignNofuUp))
                ' 控除対象となる外国税額のみなし額（外貨） 上段
                meisai.NKojoTaishoForeignMinashiUp = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.KojoTaishoForeignMinashiUp))
                ' Same pos+1 pairing of value and flag as the payment upper-line row.
                meisai.KojoTaishoForeignMinashiUpKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos + 1, MeisaiSheetRow.KojoTaishoForeignMinashiUp))
                ' 二重課税の範囲内 納付額（外貨）の外国税額の額
                meisai.NForeignIdoNofuZogenKingaku = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.ForeignIdoNofuZogenKingaku))
                ' 二重課税の範囲内 納付額（外貨）の外国税額の控除額1上段額
                meisai.NForeignIdoNofuZogenKingakuCalc1Up = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up))
                ' Calc1Up and Calc2Up are read at pos+1, while the base amount
                ' ForeignIdoNofuZogenKingaku above is read at pos.
                meisai.ForeignIdoNofuZogenKingakuCalc1UpKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up))
                ' 二重課税の範囲内 納付額（外貨）の外国税額の控除額2上段額
                meisai.NForeignIdoNofuZogenKingakuCalc2Up = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up))
                ' Flag for the second payment-side deduction upper line, read from the same pos+1
                ' cell as its value.
                meisai.ForeignIdoNofuZogenKingakuCalc2UpKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos + 1, MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up))
                ' 二重課税の範囲内 みなし額（外貨）の外国税額の額
                meisai.NForeignIdoMinashiZogenKingaku = HtsCommon.GetNValue(shtMeisai, New Position(pos, MeisaiSheetRow.ForeignIdoMinashiZogenKingaku))
                ' 二重課税の範囲内 みなし額（外貨）の外国税額の控除額1上段額
                meisai.NForeignIdoMinashiZogenKingakuCalc1Up = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up))
                ' The deemed-amount side repeats the payment-side layout: base amount at pos,
                ' Calc1Up and Calc2Up with their flags at pos+1.
                meisai.ForeignIdoMinashiZogenKingakuCalc1UpKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up))
                ' 二重課税の範囲内 みなし額（外貨）の外国税額の控除額2上段額
                meisai.NForeignIdoMinashiZogenKingakuCalc2Up = HtsCommon.GetNValue(shtMeisai, New Position(pos + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up))
                ' This is the last field read; the Down rows and the Minashi Nofu/Hojin result
                ' rows are not copied into the data row.
                meisai.ForeignIdoMinashiZogenKingakuCalc2UpKbn = shtMeisai.Controller.IsCellWriteOnly(New Position(pos + 1, MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up))

                '行を挿入
                ShinkokushoInputData.HtsB06x04MeisaiData.M_HtsB06x04Meisai.AddM_HtsB06x04MeisaiRow(meisai)

                ' Incremented only after a row is added, so skipped blocks use up no ID.
                intMeisaiId += 1

            Next

        End With

    End Sub


#End Region


#Region "Guide検索条件データ作成 "

    ''' <summary>
    ''' Guide処理を実行し、選択されたコード値をシートに設定します
    ''' </summary>
    ''' <param name="guideShurui">ガイドの種類を示すマスタ区分</param>
    ''' <remarks></remarks>
    Private Sub ShowKomokuGuide(ByVal guideShurui As HtsGuideObserver.KomokuGuideShurui)

        ' The Select below assigns guideObserver and gui only for ShotokuShurui, Zeishumoku and
        ' TsukaTani.
        Dim guideObserver As HtsGuideObserver
        Dim gui As JalnorexGuide
        Dim targetPos As GrapeCity.Win.ElTabelle.Position = shtMeisai.ActivePosition
        ' The same GuideResultData object is both the source of DisplayGuideData and the argument
        ' to ShowGuide.
        Dim guideResultData As New GuideResultData

        ' Guide検索条件データ作成
        guideResultData.GuideView = HtsGuideObserver.CreateKomokuGuideDataSet(ShinkokushoInputData.CmmKomokuGuideData, guideShurui)

        ' Each guide kind pairs one guide control with its own observer field. The two are chosen
        ' together so that the observer shows data for the control it belongs to.
        Select Case guideShurui
            Case HtsGuideObserver.KomokuGuideShurui.ShotokuShurui
                gui = guiShotokuShurui
                guideObserver = m_guiShotokuShuruiObserver

            Case HtsGuideObserver.KomokuGuideShurui.Zeishumoku
                gui = guiZeishumoku
                guideObserver = m_guiZeishumokuObserver

            Case HtsGuideObserver.KomokuGuideShurui.TsukaTani
                gui = guiTsukaTani
                guideObserver = m_guiTsukaTaniObserver

        End Select

        ' Tells the guide which sheet and cell receive the chosen code, using the cell that is
        ' active when the guide opens. This is set before ShowGuide runs.
        gui.TargetWorkSheet = shtMeisai
        gui.TargetWorkSheetPosition = shtMeisai.ActivePosition

        ' The view built from CmmKomokuGuideData for this guide kind is handed to the observer
        ' before the guide is shown.
        guideObserver.DisplayGuideData = guideResultData.GuideView
        guideObserver.ShowGuide(guideResultData)

    End Sub

#End Region


#Region "　コントロール制御"

    ''' <summary>
    ''' 活性非活性切り替え
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetFunctionButton(ByVal isEnabled As Boolean)

        ' F6, F7 and F8 add, insert and delete a column block, and SF6 and SF7 move between
        ' details. When disabled, the labels are blanked so the keys show no caption.
        If isEnabled Then
            UclBaseFunction.F6KeyText = "列追加"
            UclBaseFunction.F7KeyText = "列挿入"
            UclBaseFunction.F8KeyText = "列削除"
            UclBaseFunction.SF6KeyText = "明細前進"
            UclBaseFunction.SF7KeyText = "明細後退"
        Else
            UclBaseFunction.F6KeyText = String.Empty
            UclBaseFunction.F7KeyText = String.Empty
            UclBaseFunction.F8KeyText = String.Empty
            UclBaseFunction.SF6KeyText = String.Empty
            UclBaseFunction.SF7KeyText = String.Empty
        End If
        ' The enabled state follows isEnabled for every key whose label was set above, so a label
        ' and its key always agree.
        UclBaseFunction.F6Enabled = isEnabled
        UclBaseFunction.F7Enabled = isEnabled
        UclBaseFunction.F8Enabled = isEnabled
        UclBaseFunction.SF6Enabled = isEnabled
        UclBaseFunction.SF7Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' 活性非活性切り替え
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetFunctionButtonUwagaki(ByVal isEnabled As Boolean)

        ' F5 carries the overwrite toggle. Its label and enabled state are switched on their own,
        ' apart from the column keys.
        If isEnabled Then
            UclBaseFunction.F5KeyText = "上書切替"
        Else
            UclBaseFunction.F5KeyText = String.Empty
        End If
        UclBaseFunction.F5Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' 活性非活性切り替え
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetFunctionButtonGuide(ByVal isEnabled As Boolean)

        ' SF2 and SF3 step the guide forward and back. They are switched separately from the
        ' column keys and the overwrite key.
        If isEnabled Then
            UclBaseFunction.SF2KeyText = "案内前進"
            UclBaseFunction.SF3KeyText = "案内後退"
        Else
            UclBaseFunction.SF2KeyText = String.Empty
            UclBaseFunction.SF3KeyText = String.Empty
        End If
        UclBaseFunction.SF2Enabled = isEnabled
        UclBaseFunction.SF3Enabled = isEnabled

    End Sub

#End Region

#Region "　計算処理"

    ''' <summary>
    ''' 計算ロジック実行要否フラグ用メソッド
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsSheetCalcCallNeed(ByVal rowIndex As Integer) As Boolean

        ' Returns True only for rows whose value feeds the calculation: the three date rows, the
        ' exchange rate, the tax bases, rates and amounts, and the upper-line deduction rows. For
        ' example, row 12 (NofuForeignZeigaku) gives True, and row 9 (the currency name) gives
        ' False.
        Select Case rowIndex
            ' Aliases with the same value match here too. KojoTaishoForeignNofuCalc and
            ' NofuForeignZeigakuKbn are both 12, so they also return True.
            Case MeisaiSheetRow.NofuKakuteibi _
               , MeisaiSheetRow.JigyoNendoCalcKikanFrom _
               , MeisaiSheetRow.JigyoNendoCalcKikanTo _
               , MeisaiSheetRow.YenExchangeRate _
               , MeisaiSheetRow.NofuForeignKazeiHyojun _
               , MeisaiSheetRow.NofuForeignZeiritsu _
               , MeisaiSheetRow.NofuForeignZeigaku _
               , MeisaiSheetRow.NofuForeignZeigakuKojo _
               , MeisaiSheetRow.MinashiForeignKaziHyojun _
               , MeisaiSheetRow.MinashiForeignZeiritsu _
               , MeisaiSheetRow.MinashiForeignZeigaku _
               , MeisaiSheetRow.KojoTaishoForeignKojoHojinzeiGaku _
               , MeisaiSheetRow.KojoTaishoForeignNofuUp _
               , MeisaiSheetRow.KojoTaishoForeignMinashiUp _
               , MeisaiSheetRow.ForeignIdoNofuZogenKingaku _
               , MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc1Up _
               , MeisaiSheetRow.ForeignIdoNofuZogenKingakuCalc2Up _
               , MeisaiSheetRow.ForeignIdoMinashiZogenKingaku _
               , MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc1Up _
               , MeisaiSheetRow.ForeignIdoMinashiZogenKingakuCalc2Up _
               , MeisaiSheetRow.MinashiForeignZeigakuKojo

                Return True

            ' Covers the text rows (country, income kind, tax item, currency), the Down rows, and
            ' any index outside the enum.
            Case Else
                Return False
        End Select
    End Function

    ''' <summary>
    ''' 画面情報よりメモリ上のデータテーブルを更新する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcControl()

        ' Converts ShinkokushoInputData to a DataSet, runs the gateway's CalcControl, and copies
        ' the returned set back through SetCalcData. The sheet is neither read nor refreshed here,
        ' so the screen reflects the result only if the caller loads it afterwards.
        Using newData As System.Data.DataSet = New HtsB06x04CalcLogicGW().CalcControl(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
            ' The merge happens inside the Using block, before the returned DataSet is disposed.
            HtsCommon.SetCalcData(newData, ShinkokushoInputData)
        End Using

    End Sub

    ''' <summary>
    ''' ページを抜ける際の総括表に関与する計算実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcBeppyo()

        '画面情報より
        GetData(False)

        '更新後のデータを設定
        Using newData As System.Data.DataSet = New HtsB06x04CalcLogicGW().CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData)) '計算実行
            ' The order matters: screen to data, calculate, data to screen. Skipping GetData would
            ' calculate on stale data, and skipping SetData would leave the old figures on screen.
            HtsCommon.SetCalcData(newData, ShinkokushoInputData)
        End Using
        ' Writes the recalculated data back to the form so the figures shown match the data set.
        SetData()

    End Sub

#End Region

#Region "日付セルの入力規則チェック"

    ''' <summary>
    ''' 日付の入力規則チェック処理
    ''' </summary>
    ''' <param name="newPos">チェック対象セルの座標</param>
    ''' <returns>チェック処理実行結果</returns>
    ''' <remarks></remarks>
    Private Function ValidDateBySheet(ByVal isLeaveCell As Boolean, ByVal newPos As GrapeCity.Win.ElTabelle.Position) As Integer
        ' チェック処理結果を保持する
        Dim errResult As Integer = -2

        ' When m_IsFunctionShoriKbn is True, no check runs and errResult stays -2, so the
        ' calculation below is skipped as well. The start column 8 and the three date rows match
        ' the layout read in GetDataB06x04Meisai.
        If m_IsFunctionShoriKbn = False Then
            '   列挿入モードではない場合のみチェックを行う
            errResult = HtsCommon.ValidDate(shtMeisai, ColumnIndexDate.Era, ColumnIndexDate.Year, ColumnIndexDate.Month, ColumnIndexDate.Day, New Integer() {MeisaiSheetRow.NofuKakuteibi, MeisaiSheetRow.JigyoNendoCalcKikanFrom, MeisaiSheetRow.JigyoNendoCalcKikanTo}, 8, isLeaveCell, New MPosition(newPos.Row, newPos.Column, 0))
        End If
        ' Recalculates only when the check returns -1 and the sheet has changed, which avoids a
        ' server round trip when the user leaves an untouched cell.
        If (errResult = -1) AndAlso (shtMeisai.Modified = True) Then
            '規則チェックが成功した場合のみ計算が必要
            Call CalcBeppyo()
            ' Cleared after the calculation, so a later check with no new edits does not
            ' recalculate again.
            shtMeisai.Modified = False
        End If
        ' Returns -2 when the check was skipped, -1 when it passed, and otherwise whatever
        ' ValidDate returned.
        Return errResult
    End Function

    ''' <summary>
    ''' 日付セルのエラーフラグをクリアする処理
    ''' </summary>
    ''' <param name="isPageSelect">欄移動中かどうかを判定するフラグ</param>
    ''' <param name="pos">対象セルの座標</param>
    ''' <remarks></remarks>
    Private Sub DateClearErrorBySheet(ByVal isPageSelect As Boolean, ByVal pos As Position)

        ' Uses the same date columns, the same three date rows and the same start column 8 as
        ' ValidDateBySheet. If the layout changes, both calls must change together.
        HtsCommon.DateClearError(shtMeisai, ColumnIndexDate.Era, ColumnIndexDate.Year, ColumnIndexDate.Month, ColumnIndexDate.Day, New Integer() {MeisaiSheetRow.NofuKakuteibi, MeisaiSheetRow.JigyoNendoCalcKikanFrom, MeisaiSheetRow.JigyoNendoCalcKikanTo}, 8, isPageSelect, New MPosition(pos.Row, pos.Column, 0))

    End Sub

#End Region

#End Region

End Class
