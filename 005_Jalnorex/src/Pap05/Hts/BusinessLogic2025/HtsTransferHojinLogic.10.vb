' Prepares two forms in a transfer result for the next business year by editing their
' typed-dataset rows in place. ClearHtsC06x04x03 resets the month counts and year-amount flags on
' the C06-03-2 row, choosing between a month count derived from Komon.ToJigyoNendo and a fixed 6
' according to KbnTransferShijiHojin and the SeisanHojinKbn of the basic info. ClearHtsB16x08
' rolls each B16-08 row forward into the new year. It then merges slot 4 into slot 5, shifts slots
' 0 to 3 up by one and leaves slot 0 empty. IsBlankB16x08, ClearB16x08Row and MoveB16x08Row are
' the row helpers that this sequence depends on, and the B16-08 steps also need
' MyUserContext.JimushoID and NewNaibuID to be set.
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
Partial Public Class HtsTransferHojinLogic

    'C06-03-2　上限年額・区分
    Private Sub ClearHtsC06x04x03(ByVal transdata As HtsTransferHojinLogicResultData)

        Dim hojinrow As HtsC06x04x03Data.M_HtsC06x04x03Row
        Dim fromDate As DateTime
        Dim toDate As DateTime
        Dim pFrom As Integer

        ' An empty table means there is no C06-03-2 data to roll over, so the method changes
        ' nothing and never reads the basic-info table.
        If transdata.HtsC06x04x03Data.M_HtsC06x04x03.Count = 0 Then
            Return
        End If

        ' Only the first row is edited and any further rows are left as they are; because a
        ' DataRow is a reference, every assignment below changes the row held in transdata
        ' directly.
        hojinrow = transdata.HtsC06x04x03Data.M_HtsC06x04x03(0)

        ' The twelve-month business year ending at Komon.ToJigyoNendo gives the start and end
        ' dates, and TsukisuCalcDown turns them into pFrom, the month count used in the default
        ' case for every populated month field. ClearHtsB16x08 uses TsukisuCalcUp on the same
        ' dates instead.
        fromDate = TsukisuUtil.JigyoNendoCalc(Me.Komon.ToJigyoNendo, 12).FromJigyoNendo
        toDate = TsukisuUtil.JigyoNendoCalc(Me.Komon.ToJigyoNendo, 12).ToJigyoNendo
        pFrom = TsukisuUtil.TsukisuCalcDown(fromDate, toDate)

        ' The liquidation kind is read from the first basic-info row, so that table must hold at
        ' least one row or the index throws.
        Dim KbnSeisanHojin = transdata.HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn

        '主たる事業主
        If hojinrow.ShuName = "" AndAlso hojinrow.ShuAddress = "" AndAlso hojinrow.ShuAddressChome = "" AndAlso hojinrow.ShuAddressBan = "" AndAlso hojinrow.ShuAddressGo = "" Then
        Else
            ' The main owner's month is set only when at least one of the name or address fields
            ' holds text. The same rule decides every month field below: without the transfer flag
            ' the month becomes pFrom; with it, kinds Kaisan and Seisan also give pFrom, kind
            ' Nashi gives 6, and any other kind leaves the stored month unchanged.
            If KbnTransferShijiHojin = False Then
                hojinrow.ShuTsuki = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.ShuTsuki = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.ShuTsuki = 6
                End If
            End If

        End If

        '適用事務所1～23 と特例法の適用事業
        If hojinrow.JimushoName1 <> "" Then
            ' Each of the 23 office slots applies that rule only when its JimushoName is
            ' non-empty, so an unnamed slot keeps whatever month it had. Adding a slot means
            ' adding another block that pairs JimushoNameN with TsukiN.
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki1 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki1 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki1 = 6
                End If
            End If
        End If

        ' Slot 2 onward repeat slot 1 exactly, each touching only its own TsukiN; a wrong index in
        ' any copy would overwrite another slot's month.
        If hojinrow.JimushoName2 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki2 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki2 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki2 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName3 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki3 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki3 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki3 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName4 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki4 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki4 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki4 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName5 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki5 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki5 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki5 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName6 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki6 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki6 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki6 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName7 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki7 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki7 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki7 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName8 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki8 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki8 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki8 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName9 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki9 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki9 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki9 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName10 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki10 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki10 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki10 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName11 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki11 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki11 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki11 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName12 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki12 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki12 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki12 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName13 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki13 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki13 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki13 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName14 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki14 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki14 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki14 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName15 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki15 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki15 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki15 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName16 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki16 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki16 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki16 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName17 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki17 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki17 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki17 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName18 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki18 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki18 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki18 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName19 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki19 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki19 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki19 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName20 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki20 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki20 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki20 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName21 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki21 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki21 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki21 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName22 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki22 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki22 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki22 = 6
                End If
            End If
        End If

        If hojinrow.JimushoName23 <> "" Then
            If KbnTransferShijiHojin = False Then
                hojinrow.Tsuki23 = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.Tsuki23 = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.Tsuki23 = 6
                End If
            End If
        End If

        ' The year-amount flag is cleared every time, but the month is rewritten only when it is
        ' nonzero, so a zero month marks an unused entry and stays zero. Example:
        ' SpecialShuOverTsukiUp 0 stays 0, while 12 becomes pFrom or 6 under the rule above.
        hojinrow.SpecialShuOverNengakuKbn = False
        If hojinrow.SpecialShuOverTsukiUp <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.SpecialShuOverTsukiUp = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.SpecialShuOverTsukiUp = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.SpecialShuOverTsukiUp = 6
                End If
            End If
        End If
        ' The Up and Down calculation flags are cleared after their own month fields; every later
        ' group repeats this flag, month, flag pattern.
        hojinrow.SpecialShuOverCalcUpKbn = False
        If hojinrow.SpecialShuOverTsukiDown <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.SpecialShuOverTsukiDown = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.SpecialShuOverTsukiDown = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.SpecialShuOverTsukiDown = 6
                End If
            End If
        End If
        hojinrow.SpecialShuOverCalcDownKbn = False
        ' The Under group mirrors the Over group with its own Nengaku flag and its Up and Down
        ' months.
        hojinrow.SpecialShuUnderNengakuKbn = False
        If hojinrow.SpecialShuUnderTsukiUp <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.SpecialShuUnderTsukiUp = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.SpecialShuUnderTsukiUp = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.SpecialShuUnderTsukiUp = 6
                End If
            End If
        End If
        hojinrow.SpecialShuUnderCalcUpKbn = False
        If hojinrow.SpecialShuUnderTsukiDown <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.SpecialShuUnderTsukiDown = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.SpecialShuUnderTsukiDown = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.SpecialShuUnderTsukiDown = 6
                End If
            End If
        End If
        hojinrow.SpecialShuUnderCalcDownKbn = False

        ' The Ju fields follow the Shu fields field for field, with the same zero-month check and
        ' the same flag clearing.
        hojinrow.SpecialJuOverNengakuKbn = False
        If hojinrow.SpecialJuOverTsukiUp <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.SpecialJuOverTsukiUp = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.SpecialJuOverTsukiUp = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.SpecialJuOverTsukiUp = 6
                End If
            End If
        End If
        hojinrow.SpecialJuOverCalcUpKbn = False
        If hojinrow.SpecialJuOverTsukiDown <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.SpecialJuOverTsukiDown = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.SpecialJuOverTsukiDown = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.SpecialJuOverTsukiDown = 6
                End If
            End If
        End If
        hojinrow.SpecialJuOverCalcDownKbn = False
        hojinrow.SpecialJuUnderNengakuKbn = False
        If hojinrow.SpecialJuUnderTsukiUp <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.SpecialJuUnderTsukiUp = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.SpecialJuUnderTsukiUp = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.SpecialJuUnderTsukiUp = 6
                End If
            End If
        End If
        hojinrow.SpecialJuUnderCalcUpKbn = False
        If hojinrow.SpecialJuUnderTsukiDown <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.SpecialJuUnderTsukiDown = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.SpecialJuUnderTsukiDown = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.SpecialJuUnderTsukiDown = 6
                End If
            End If
        End If
        hojinrow.SpecialJuUnderCalcDownKbn = False

        '特定地域
        hojinrow.OtherDofukenNengakuKbn = False
        ' This area has a single month field, so it has one Nengaku flag and one calculation flag
        ' instead of an Up and Down pair.
        If hojinrow.OtherDofukenTsuki <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.OtherDofukenTsuki = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.OtherDofukenTsuki = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.OtherDofukenTsuki = 6
                End If
            End If
        End If
        hojinrow.OtherDofukenCalcKbn = False

        '指定地域
        hojinrow.OtherSpecialOverNengakuKbn = False
        ' The specified-area fields return to the Over and Under groups with Up and Down months
        ' each.
        If hojinrow.OtherSpecialOverTsukiUp <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.OtherSpecialOverTsukiUp = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.OtherSpecialOverTsukiUp = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.OtherSpecialOverTsukiUp = 6
                End If
            End If
        End If
        hojinrow.OtherSpecialOverCalcUpKbn = False
        If hojinrow.OtherSpecialOverTsukiDown <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.OtherSpecialOverTsukiDown = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.OtherSpecialOverTsukiDown = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.OtherSpecialOverTsukiDown = 6
                End If
            End If
        End If
        hojinrow.OtherSpecialOverCalcDownKbn = False

        hojinrow.OtherSpecialUnderNengakuKbn = False
        If hojinrow.OtherSpecialUnderTsukiUp <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.OtherSpecialUnderTsukiUp = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.OtherSpecialUnderTsukiUp = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.OtherSpecialUnderTsukiUp = 6
                End If
            End If
        End If
        hojinrow.OtherSpecialUnderCalcUpKbn = False
        If hojinrow.OtherSpecialUnderTsukiDown <> 0 Then
            If KbnTransferShijiHojin = False Then
                hojinrow.OtherSpecialUnderTsukiDown = pFrom
            Else
                If KbnSeisanHojin.Equals(SeisanKbnKaisan) OrElse KbnSeisanHojin.Equals(SeisanKbnSeisan) Then
                    hojinrow.OtherSpecialUnderTsukiDown = pFrom
                ElseIf KbnSeisanHojin.Equals(SeisanKbnNashi) Then
                    hojinrow.OtherSpecialUnderTsukiDown = 6
                End If
            End If
        End If
        ' This is the last change; the edited row stays in transdata for the caller.
        hojinrow.OtherSpecialUnderCalcDownKbn = False

    End Sub

    'B16-08　継続事業廃止時の雇用保険被保険者雇用労働者短時間就労者賃金総額表
    Private Sub ClearHtsB16x08(ByVal transdata As HtsTransferHojinLogicResultData)

        Dim b16x08row As HtsB16x08Data.M_HtsB16x08Row
        Dim fromDate As Date
        Dim toDate As Date
        Dim pTsuki As Integer

        ' The same year window as the C06 form is used, but TsukisuCalcUp gives pTsuki, which
        ' becomes the new TokiTsuki of every row in the roll-forward loop.
        fromDate = TsukisuUtil.JigyoNendoCalc(Me.Komon.ToJigyoNendo, 12).FromJigyoNendo
        toDate = TsukisuUtil.JigyoNendoCalc(Me.Komon.ToJigyoNendo, 12).ToJigyoNendo
        pTsuki = TsukisuUtil.TsukisuCalcUp(fromDate, toDate)

        ' pTsuki is computed before this check. An empty table means there is no B16-08 data, so
        ' no slot rows are created either.
        If transdata.HtsB16x08Data.M_HtsB16x08.Count = 0 Then
            Return
        End If

        ' Makes sure rows with MeisaiID "0" to "5" exist for the current office and NewNaibuID,
        ' adding empty ones where missing. The lookups further down by these keys depend on this;
        ' a missing slot would come back as Nothing and the merge and shift steps would fail on
        ' it.
        For i As Integer = 0 To 5

            b16x08row = transdata.HtsB16x08Data.M_HtsB16x08.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i.ToString)
            If b16x08row Is Nothing Then
                b16x08row = transdata.HtsB16x08Data.M_HtsB16x08.NewM_HtsB16x08Row
                b16x08row.JimushoID = MyUserContext.JimushoID
                b16x08row.NaibuID = NewNaibuID
                b16x08row.MeisaiID = i.ToString
                transdata.HtsB16x08Data.M_HtsB16x08.AddM_HtsB16x08Row(b16x08row)
            End If
        Next

        ' Runs over every row in the table. Order matters inside the loop: the carryover and the
        ' accumulated sums read SonkinKeiriGaku, YokukiKurikoshiGaku and TokiTsuki before those
        ' are nulled or replaced at its end.
        For Each b16x08row In transdata.HtsB16x08Data.M_HtsB16x08
            ' Only slot 0 takes its years from Komon; the other slots keep their own years.
            If b16x08row.MeisaiID = "0" Then
                b16x08row.JigyoNendoFrom = Me.Komon.FromJigyoNendo
            End If
            If b16x08row.MeisaiID = "0" Then
                b16x08row.JigyoNendoTo = Me.Komon.ToJigyoNendo
            End If
            b16x08row.TokiTsukiKbn = False
            b16x08row.SetSonkinSannyuLimitNull()
            b16x08row.SonkinSannyuLimitKbn = False
            b16x08row.SetSonkinSannyuFusokuGakuNull()
            b16x08row.SonkinSannyuFusokuGakuKbn = False
            b16x08row.SetSonkinSannyuChokaGakuNull()
            b16x08row.SonkinSannyuChokaGakuKbn = False
            ' The YokukiKurikoshiGaku value of the year just ended becomes the ZenkiKurikoshiGaku
            ' of the new year.
            b16x08row.NZenkiKurikoshiGaku = b16x08row.NYokukiKurikoshiGaku
            b16x08row.SetTokiSonkinNinyoGakuNull()
            b16x08row.TokiSonkinNinyoGakuKbn = False
            b16x08row.YokukiKurikoshiGakuKbn = False
            ' This year's SonkinKeiriGaku is added to the running total. Example: SonkinKeiriGaku
            ' 100 and ZenkiShokyakuGaku 300 give 400.
            b16x08row.ZenkiShokyakuGaku = b16x08row.SonkinKeiriGaku + b16x08row.ZenkiShokyakuGaku
            ' The month total grows only when one of the two amounts is positive. Example:
            ' TokiTsuki 12 and ZenkiShokyakuTsuki 24 give 36; if both amounts are 0 or less it
            ' stays 24.
            If 0 < b16x08row.SonkinKeiriGaku OrElse
               0 < b16x08row.YokukiKurikoshiGaku Then
                b16x08row.ZenkiShokyakuTsuki = b16x08row.TokiTsuki + b16x08row.ZenkiShokyakuTsuki
            End If
            ' These amounts belong to the year just ended and are cleared for new input, and
            ' TokiTsuki is reset to the new year's month count.
            b16x08row.SetSonkinKeiriGakuNull()
            b16x08row.SetYokukiKurikoshiGakuNull()
            b16x08row.TokiTsuki = pTsuki
        Next

        ' A row with ZenkiKurikoshiGaku 0 whose ShutokuKingakuTotal equals ZenkiShokyakuGaku has
        ' nothing left to carry, so all its values are cleared and it counts as blank from here
        ' on. Example: total 500, accumulated 500 and carryover 0 leads to a cleared row.
        For Each b16x08row In transdata.HtsB16x08Data.M_HtsB16x08
            If b16x08row.ZenkiKurikoshiGaku = 0 AndAlso b16x08row.ShutokuKingakuTotal = b16x08row.ZenkiShokyakuGaku Then
                ClearB16x08Row(b16x08row)
            End If
        Next


        Dim banb16x08row As HtsB16x08Data.M_HtsB16x08Row
        Dim sumb16x08row As HtsB16x08Data.M_HtsB16x08Row

        ' Slot 4 is folded into slot 5 before the shift, because the shift overwrites slot 4 with
        ' slot 3.
        banb16x08row = transdata.HtsB16x08Data.M_HtsB16x08.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, "4")
        sumb16x08row = transdata.HtsB16x08Data.M_HtsB16x08.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, "5")
        ' When slot 5 already holds data, slot 4's amounts and month total are added into it and
        ' slot 5 takes slot 4's end year; otherwise slot 4 is copied into slot 5 whole. Example:
        ' totals of 200 in slot 5 and 300 in slot 4 give 500.
        If IsBlankB16x08(sumb16x08row) = False Then
            sumb16x08row.ShutokuKingakuTotal += banb16x08row.ShutokuKingakuTotal
            sumb16x08row.ZenkiKurikoshiGaku += banb16x08row.ZenkiKurikoshiGaku
            sumb16x08row.ZenkiShokyakuGaku += banb16x08row.ZenkiShokyakuGaku
            sumb16x08row.ZenkiShokyakuTsuki += banb16x08row.ZenkiShokyakuTsuki
            sumb16x08row.NJigyoNendoFrom() = sumb16x08row.NJigyoNendoFrom()
            sumb16x08row.NJigyoNendoTo() = banb16x08row.NJigyoNendoTo()
        Else
            MoveB16x08Row(banb16x08row, sumb16x08row)
        End If


        ' The loop runs downward so each slot is copied before it is overwritten: 3 to 4, then 2
        ' to 3, 1 to 2 and 0 to 1. Running upward would copy slot 0 into every slot.
        For i As Integer = 3 To 0 Step -1
            sumb16x08row = transdata.HtsB16x08Data.M_HtsB16x08.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, (i + 1).ToString)
            banb16x08row = transdata.HtsB16x08Data.M_HtsB16x08.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i.ToString)
            MoveB16x08Row(banb16x08row, sumb16x08row)
        Next

        ' After the shift, slot 0 holds the same values as slot 1, so it is emptied for the new
        ' year's entries; its keys and NRoundKbn stay.
        banb16x08row = transdata.HtsB16x08Data.M_HtsB16x08.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, "0")
        ClearB16x08Row(banb16x08row)


        ' Slots 1 to 5 that ended up blank are removed. Slot 0 is kept even when blank, so the
        ' form always has a row for the new year.
        For i As Integer = 0 To 5
            sumb16x08row = transdata.HtsB16x08Data.M_HtsB16x08.FindByJimushoIDNaibuIDMeisaiID(MyUserContext.JimushoID, NewNaibuID, i.ToString)
            If 0 < i AndAlso IsBlankB16x08(sumb16x08row) = True Then
                transdata.HtsB16x08Data.M_HtsB16x08.RemoveM_HtsB16x08Row(sumb16x08row)
            End If
        Next

    End Sub

    ''' <summary>
    ''' A row counts as blank only when JigyoNendoFrom is null, and no other field is checked.
    ''' Otherwise the function reaches End Function and Visual Basic returns the default False.
    ''' </summary>
    Private Function IsBlankB16x08(ByVal row As HtsB16x08Data.M_HtsB16x08Row) As Boolean
        If row.IsJigyoNendoFromNull Then
            Return True
        End If
    End Function

    ''' <summary>
    ''' Nulls every year, amount and month field and resets the Kbn flags. Keys and NRoundKbn are
    ''' left as they are, so the row stays in the table under the same slot.
    ''' </summary>
    Private Sub ClearB16x08Row(ByVal row As HtsB16x08Data.M_HtsB16x08Row)
        row.SetJigyoNendoFromNull()
        row.SetJigyoNendoToNull()
        row.SetShutokuKingakuTotalNull()
        row.SetTokiTsukiNull()
        row.TokiTsukiKbn = False
        row.SetSonkinSannyuLimitNull()
        row.SonkinSannyuLimitKbn = False
        row.SetSonkinKeiriGakuNull()
        row.SetSonkinSannyuFusokuGakuNull()
        row.SonkinSannyuFusokuGakuKbn = False
        row.SetSonkinSannyuChokaGakuNull()
        row.SonkinSannyuChokaGakuKbn = False
        row.SetZenkiKurikoshiGakuNull()
        row.SetTokiSonkinNinyoGakuNull()
        row.TokiSonkinNinyoGakuKbn = False
        row.SetYokukiKurikoshiGakuNull()
        row.YokukiKurikoshiGakuKbn = False
        row.SetZenkiShokyakuGakuNull()
        row.SetZenkiShokyakuTsukiNull()
    End Sub

    ''' <summary>
    ''' Copies every value field, including NRoundKbn, from srcRow to dstRow through the N accessors
    ''' and leaves dstRow's key columns alone. srcRow is not changed, so both rows hold the same
    ''' values until the source is cleared or overwritten. Neither row may be Nothing.
    ''' </summary>
    Private Sub MoveB16x08Row(ByVal srcRow As HtsB16x08Data.M_HtsB16x08Row, ByVal dstRow As HtsB16x08Data.M_HtsB16x08Row)

        dstRow.NRoundKbn = srcRow.NRoundKbn()
        dstRow.NJigyoNendoFrom = srcRow.NJigyoNendoFrom()
        dstRow.NJigyoNendoTo = srcRow.NJigyoNendoTo()
        dstRow.NShutokuKingakuTotal = srcRow.NShutokuKingakuTotal()
        dstRow.NTokiTsuki = srcRow.NTokiTsuki()
        dstRow.NTokiTsukiKbn = srcRow.NTokiTsukiKbn()
        dstRow.NSonkinSannyuLimit = srcRow.NSonkinSannyuLimit()
        dstRow.NSonkinSannyuLimitKbn = srcRow.NSonkinSannyuLimitKbn()
        dstRow.NSonkinKeiriGaku = srcRow.NSonkinKeiriGaku()
        dstRow.NSonkinSannyuFusokuGaku = srcRow.NSonkinSannyuFusokuGaku
        dstRow.NSonkinSannyuFusokuGakuKbn = srcRow.NSonkinSannyuFusokuGakuKbn()
        dstRow.NSonkinSannyuChokaGaku = srcRow.NSonkinSannyuChokaGaku()
        dstRow.NSonkinSannyuChokaGakuKbn = srcRow.NSonkinSannyuChokaGakuKbn()
        dstRow.NZenkiKurikoshiGaku = srcRow.NZenkiKurikoshiGaku()
        dstRow.NTokiSonkinNinyoGaku = srcRow.NTokiSonkinNinyoGaku()
        dstRow.NTokiSonkinNinyoGakuKbn = srcRow.NTokiSonkinNinyoGakuKbn()
        dstRow.NYokukiKurikoshiGaku = srcRow.NYokukiKurikoshiGaku()
        dstRow.NYokukiKurikoshiGakuKbn = srcRow.NYokukiKurikoshiGakuKbn()
        dstRow.NZenkiShokyakuGaku = srcRow.NZenkiShokyakuGaku()
        dstRow.NZenkiShokyakuTsuki = srcRow.NZenkiShokyakuTsuki()
    End Sub


    End Class
End Namespace
