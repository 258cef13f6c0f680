Option Strict On
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

    <ClassVersion("10.0.1")>
    Public Class HtsB05x02Edit
        Inherits EditBase

        Private Const ClassName As String = "HtsB05x02Edit"

        ''' <summary>
        ''' OutputEdit fixes the order of work for one page: FormOpen, CheckDataSet, the layer
        ''' choice, PositionSetting, EditDataSet, then FormClose. The order matters because
        ''' IsShukushoLayer and EditDataSet both index row 0 of M_HtsB05x02. Moving either one ahead
        ''' of CheckDataSet lets them hit an empty table. Report and info are handed on unchanged to
        ''' each step, so every step works on the same form and the same DataSet.
        ''' </summary>
        Public Overrides Sub OutputEdit(Report As EngineBase, info As OutputInfoItem)
            ' The form is opened before the Try, so the Finally block only runs once FormOpen has
            ' returned. If FormOpen itself throws, FormClose is not called.
            Report.FormOpen("Corht520_2", False)
            Try
                ' CheckDataSet has to run first. IsShukushoLayer and EditDataSet both read row 0
                ' of M_HtsB05x02 without checking the count. This call makes sure info.Data holds
                ' that row, so an empty table gives a row to read instead of an index failure.
                CheckDataSet(info.Data)

                ' The print kind comes from ReportCommonInfo.Instance, not from info. The layer
                ' decision therefore depends on state that is set before this call and shared by
                ' every edit class that reads the same instance.
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    ' No LayerSet call is made for Hyoshi or for any print kind not listed here.
                    ' Only Honshiki chooses between the A and B layers.
                    Case PrintSyurui.Hyoshi
                    ' For Honshiki the amount test runs before PositionSetting and EditDataSet, so
                    ' the layers are fixed before any cell text is written. For example, a row
                    ' whose only large value is Hojin1KishuMinouZei = 1,200,000,000 gets "B,C". A
                    ' row with every checked amount at 500,000 gets "A,C".
                    Case PrintSyurui.Honshiki

                        ' Layer C is set in both branches; only the amount layer switches. B is
                        ' used when some checked amount is outside the limits in IsShukushoLayer,
                        ' A otherwise.
                        If IsShukushoLayer(info.Data) = True Then
                            ' The layer names are passed as one comma-separated string. C is
                            ' present in both strings, so a change to the shared layer has to be
                            ' made in both calls or the two layouts will differ in more than the
                            ' amount layer.
                            Report.LayerSet("B,C")
                        Else
                            ' This branch is taken whenever IsShukushoLayer returns False. That
                            ' happens only after IsOutKoekiGakuLength has reached its end without
                            ' finding any checked amount above 999,999,999 or below -99,999,999.
                            Report.LayerSet("A,C")
                        End If
                End Select

                ' PositionSetting is inherited from EditBase and receives the same Report and info
                ' as this method. It runs after LayerSet and before EditDataSet, so the layers are
                ' already in place when it is called and no cell text has been written yet.
                PositionSetting(Report, info)

                ' EditDataSet re-reads the tables from info.Data, so it sees the rows CheckDataSet
                ' merged in.
                EditDataSet(Report, info)

            Finally
                ' This runs on every exit after FormOpen, including a throw from CheckDataSet or
                ' from any edit step, so the form is closed even when the page fails.
                Report.FormClose()
            End Try

        End Sub

        ''' <summary>
        ''' True when at least one checked amount on row 0 is above 999,999,999 or below
        ''' -99,999,999. For example, 1,000,000,000 or -100,000,000 selects layer B, while
        ''' 999,999,999 and -99,999,999 still stay on layer A.
        ''' </summary>
        Private Function IsShukushoLayer(ds As DataSet) As Boolean

            ' ShukushoMax is the largest amount that still keeps layer A. For example, 999,999,999
            ' passes, but 1,000,000,000 has ten digits and trips the test. CDec on an integer
            ' literal is still a constant expression, so both limits stay compile-time Decimal
            ' constants.
            Const ShukushoMax As Decimal = CDec(999999999)
            ' The negative limit has one digit fewer than the positive one. At eight nines, any
            ' nine-digit negative amount, such as -100,000,000, already needs the compact layout.
            Const ShukushoMin As Decimal = CDec(-99999999)

            Dim htsBasic As New HtsBasicInfoData
            Dim b05x02 As New HtsB05x02Data
            ' Merge copies the rows of the named table into the typed set, which gives typed
            ' access to the columns through M_HtsB05x02. The source ds is read, not changed, by
            ' this call. Because the table is looked up by its literal name, it has to match the
            ' typed table name for the rows to land in M_HtsB05x02.
            b05x02.Merge(ds.Tables("M_HtsB05x02"))
            ' Only row 0 is tested. When called from OutputEdit, CheckDataSet has already made
            ' sure that row exists.
            Return IsOutKoekiGakuLength(ShukushoMax, ShukushoMin, b05x02.M_HtsB05x02(0))
        End Function
        ''' <summary>
        ''' Both limits are inclusive, so a value equal to limitMaxVal or limitMinVal counts as in
        ''' range. The function returns True at the first amount outside the range. If every checked
        ''' amount is inside, control reaches End Function and Visual Basic returns the default
        ''' False.
        ''' </summary>
        Private Function IsOutKoekiGakuLength(
                                ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal,
                                ByVal rowHtsB52 As HtsB05x02Data.M_HtsB05x02Row) As Boolean
            ' Only the amounts tested in this block influence the layout choice. A new amount cell
            ' that should force the compact layout has to be added to this list as well.
            With rowHtsB52
                '1
                If limitMaxVal < .Hojin1KishuMinouZeiKampu OrElse limitMinVal > .Hojin1KishuMinouZeiKampu Then Return True
                ' Each test reads limitMaxVal < x as "x is above the maximum" and limitMinVal > x
                ' as "x is below the minimum". OrElse skips the second side once the first holds.
                ' With x = -100,000,000 the first side is False, and the second, -99,999,999 >
                ' -100,000,000, is True, so the function returns at that line.
                If limitMaxVal < .Hojin1JutoTorikuzushiNofuKampu OrElse limitMinVal > .Hojin1JutoTorikuzushiNofuKampu Then Return True
                If limitMaxVal < .Hojin1KaribaraiKeiriNofuKampu OrElse limitMinVal > .Hojin1KaribaraiKeiriNofuKampu Then Return True
                If limitMaxVal < .Hojin1SonkinKeiriNofuKampu OrElse limitMinVal > .Hojin1SonkinKeiriNofuKampu Then Return True
                If limitMaxVal < .Hojin1KimatsuMinouZeiKampu OrElse limitMinVal > .Hojin1KimatsuMinouZeiKampu Then Return True
                If limitMaxVal < .Hojin1KishuMinouZei OrElse limitMinVal > .Hojin1KishuMinouZei Then Return True
                If limitMaxVal < .Hojin1JutoTorikuzushiNofu OrElse limitMinVal > .Hojin1JutoTorikuzushiNofu Then Return True
                If limitMaxVal < .Hojin1KaribaraiKeiriNofu OrElse limitMinVal > .Hojin1KaribaraiKeiriNofu Then Return True
                If limitMaxVal < .Hojin1SonkinKeiriNofu OrElse limitMinVal > .Hojin1SonkinKeiriNofu Then Return True
                '2
                If limitMaxVal < .Hojin2KishuMinouZeiKampu OrElse limitMinVal > .Hojin2KishuMinouZeiKampu Then Return True
                ' Period 2 checks the same nine national fields as period 1, in the same order:
                ' five Kampu amounts, then four plain amounts. The plain closing amount of each
                ' period is not in these blocks; it is checked later among the closing amounts, so
                ' it still affects the layer.
                If limitMaxVal < .Hojin2JutoTorikuzushiNofuKampu OrElse limitMinVal > .Hojin2JutoTorikuzushiNofuKampu Then Return True
                If limitMaxVal < .Hojin2KaribaraiKeiriNofuKampu OrElse limitMinVal > .Hojin2KaribaraiKeiriNofuKampu Then Return True
                If limitMaxVal < .Hojin2SonkinKeiriNofuKampu OrElse limitMinVal > .Hojin2SonkinKeiriNofuKampu Then Return True
                If limitMaxVal < .Hojin2KimatsuMinouZeiKampu OrElse limitMinVal > .Hojin2KimatsuMinouZeiKampu Then Return True
                If limitMaxVal < .Hojin2KishuMinouZei OrElse limitMinVal > .Hojin2KishuMinouZei Then Return True
                If limitMaxVal < .Hojin2JutoTorikuzushiNofu OrElse limitMinVal > .Hojin2JutoTorikuzushiNofu Then Return True
                If limitMaxVal < .Hojin2KaribaraiKeiriNofu OrElse limitMinVal > .Hojin2KaribaraiKeiriNofu Then Return True
                If limitMaxVal < .Hojin2SonkinKeiriNofu OrElse limitMinVal > .Hojin2SonkinKeiriNofu Then Return True
                '中間
                If limitMaxVal < .HojinChukanToukiHasseiZei OrElse limitMinVal > .HojinChukanToukiHasseiZei Then Return True
                ' The national interim row has no Kampu fields, so only its four movement amounts
                ' are checked in this block. HojinChukanKimatsuMinouZei is picked up in the
                ' closing block further down.
                If limitMaxVal < .HojinChukanJutoTorikuzushiNofu OrElse limitMinVal > .HojinChukanJutoTorikuzushiNofu Then Return True
                If limitMaxVal < .HojinChukanKaribaraiKeiriNofu OrElse limitMinVal > .HojinChukanKaribaraiKeiriNofu Then Return True
                If limitMaxVal < .HojinChukanSonkinKeiriNofu OrElse limitMinVal > .HojinChukanSonkinKeiriNofu Then Return True
                '確定
                If limitMaxVal < .HojinKakuteiToukiHasseiZei OrElse limitMinVal > .HojinKakuteiToukiHasseiZei Then Return True
                '都道府県
                '1
                If limitMaxVal < .Dofuken1KishuMinouZeiKampu OrElse limitMinVal > .Dofuken1KishuMinouZeiKampu Then Return True
                ' The prefectural period rows follow the national nine-field pattern exactly: five
                ' Kampu amounts, then four plain ones, with the plain closing amounts deferred to
                ' the closing block.
                If limitMaxVal < .Dofuken1JutoTorikuzushiNofuKampu OrElse limitMinVal > .Dofuken1JutoTorikuzushiNofuKampu Then Return True
                If limitMaxVal < .Dofuken1KaribaraiKeiriNofuKampu OrElse limitMinVal > .Dofuken1KaribaraiKeiriNofuKampu Then Return True
                If limitMaxVal < .Dofuken1SonkinKeiriNofuKampu OrElse limitMinVal > .Dofuken1SonkinKeiriNofuKampu Then Return True
                If limitMaxVal < .Dofuken1KimatsuMinouZeiKampu OrElse limitMinVal > .Dofuken1KimatsuMinouZeiKampu Then Return True
                If limitMaxVal < .Dofuken1KishuMinouZei OrElse limitMinVal > .Dofuken1KishuMinouZei Then Return True
                If limitMaxVal < .Dofuken1JutoTorikuzushiNofu OrElse limitMinVal > .Dofuken1JutoTorikuzushiNofu Then Return True
                If limitMaxVal < .Dofuken1KaribaraiKeiriNofu OrElse limitMinVal > .Dofuken1KaribaraiKeiriNofu Then Return True
                If limitMaxVal < .Dofuken1SonkinKeiriNofu OrElse limitMinVal > .Dofuken1SonkinKeiriNofu Then Return True
                '2
                If limitMaxVal < .Dofuken2KishuMinouZeiKampu OrElse limitMinVal > .Dofuken2KishuMinouZeiKampu Then Return True
                ' Dofuken2 mirrors Dofuken1 field for field. Adding a column to one of the two
                ' periods without adding it here as well would let that column escape the layer
                ' test for one period only.
                If limitMaxVal < .Dofuken2JutoTorikuzushiNofuKampu OrElse limitMinVal > .Dofuken2JutoTorikuzushiNofuKampu Then Return True
                If limitMaxVal < .Dofuken2KaribaraiKeiriNofuKampu OrElse limitMinVal > .Dofuken2KaribaraiKeiriNofuKampu Then Return True
                If limitMaxVal < .Dofuken2SonkinKeiriNofuKampu OrElse limitMinVal > .Dofuken2SonkinKeiriNofuKampu Then Return True
                If limitMaxVal < .Dofuken2KimatsuMinouZeiKampu OrElse limitMinVal > .Dofuken2KimatsuMinouZeiKampu Then Return True
                If limitMaxVal < .Dofuken2KishuMinouZei OrElse limitMinVal > .Dofuken2KishuMinouZei Then Return True
                If limitMaxVal < .Dofuken2JutoTorikuzushiNofu OrElse limitMinVal > .Dofuken2JutoTorikuzushiNofu Then Return True
                If limitMaxVal < .Dofuken2KaribaraiKeiriNofu OrElse limitMinVal > .Dofuken2KaribaraiKeiriNofu Then Return True
                If limitMaxVal < .Dofuken2SonkinKeiriNofu OrElse limitMinVal > .Dofuken2SonkinKeiriNofu Then Return True
                '中間
                If limitMaxVal < .DofukenChukanToukiHasseiZei OrElse limitMinVal > .DofukenChukanToukiHasseiZei Then Return True
                ' As with the national interim row, the prefectural interim row contributes four
                ' movement amounts here. Its closing amount, DofukenChukanKimatsuMinouZei, is
                ' checked in the last block of the function.
                If limitMaxVal < .DofukenChukanJutoTorikuzushiNofu OrElse limitMinVal > .DofukenChukanJutoTorikuzushiNofu Then Return True
                If limitMaxVal < .DofukenChukanKaribaraiKeiriNofu OrElse limitMinVal > .DofukenChukanKaribaraiKeiriNofu Then Return True
                If limitMaxVal < .DofukenChukanSonkinKeiriNofu OrElse limitMinVal > .DofukenChukanSonkinKeiriNofu Then Return True
                '確定
                If limitMaxVal < .DofukenKakuteiToukiHasseiKampuZei OrElse limitMinVal > .DofukenKakuteiToukiHasseiKampuZei Then Return True
                ' The prefectural final row keeps separate refund (Kampu) and payment (Noufu)
                ' accruals, and both are tested one after the other. Its two closing amounts are
                ' checked later: the refund one in the prefectural closing block, the payment one
                ' in the last block.
                If limitMaxVal < .DofukenKakuteiToukiHasseiNoufuZei OrElse limitMinVal > .DofukenKakuteiToukiHasseiNoufuZei Then Return True
                '市町村
                '1
                If limitMaxVal < .Shichoson1KishuMinouZeiKampu OrElse limitMinVal > .Shichoson1KishuMinouZeiKampu Then Return True
                ' The municipal period rows use the same nine-field pattern as the national and
                ' prefectural ones, five Kampu amounts first.
                If limitMaxVal < .Shichoson1JutoTorikuzushiNofuKampu OrElse limitMinVal > .Shichoson1JutoTorikuzushiNofuKampu Then Return True
                If limitMaxVal < .Shichoson1KaribaraiKeiriNofuKampu OrElse limitMinVal > .Shichoson1KaribaraiKeiriNofuKampu Then Return True
                If limitMaxVal < .Shichoson1SonkinKeiriNofuKampu OrElse limitMinVal > .Shichoson1SonkinKeiriNofuKampu Then Return True
                If limitMaxVal < .Shichoson1KimatsuMinouZeiKampu OrElse limitMinVal > .Shichoson1KimatsuMinouZeiKampu Then Return True
                If limitMaxVal < .Shichoson1KishuMinouZei OrElse limitMinVal > .Shichoson1KishuMinouZei Then Return True
                If limitMaxVal < .Shichoson1JutoTorikuzushiNofu OrElse limitMinVal > .Shichoson1JutoTorikuzushiNofu Then Return True
                If limitMaxVal < .Shichoson1KaribaraiKeiriNofu OrElse limitMinVal > .Shichoson1KaribaraiKeiriNofu Then Return True
                If limitMaxVal < .Shichoson1SonkinKeiriNofu OrElse limitMinVal > .Shichoson1SonkinKeiriNofu Then Return True
                '2
                If limitMaxVal < .Shichoson2KishuMinouZeiKampu OrElse limitMinVal > .Shichoson2KishuMinouZeiKampu Then Return True
                ' Shichoson2 mirrors Shichoson1 in the same order, so the two municipal periods
                ' are treated identically by the layer test.
                If limitMaxVal < .Shichoson2JutoTorikuzushiNofuKampu OrElse limitMinVal > .Shichoson2JutoTorikuzushiNofuKampu Then Return True
                If limitMaxVal < .Shichoson2KaribaraiKeiriNofuKampu OrElse limitMinVal > .Shichoson2KaribaraiKeiriNofuKampu Then Return True
                If limitMaxVal < .Shichoson2SonkinKeiriNofuKampu OrElse limitMinVal > .Shichoson2SonkinKeiriNofuKampu Then Return True
                If limitMaxVal < .Shichoson2KimatsuMinouZeiKampu OrElse limitMinVal > .Shichoson2KimatsuMinouZeiKampu Then Return True
                If limitMaxVal < .Shichoson2KishuMinouZei OrElse limitMinVal > .Shichoson2KishuMinouZei Then Return True
                If limitMaxVal < .Shichoson2JutoTorikuzushiNofu OrElse limitMinVal > .Shichoson2JutoTorikuzushiNofu Then Return True
                If limitMaxVal < .Shichoson2KaribaraiKeiriNofu OrElse limitMinVal > .Shichoson2KaribaraiKeiriNofu Then Return True
                If limitMaxVal < .Shichoson2SonkinKeiriNofu OrElse limitMinVal > .Shichoson2SonkinKeiriNofu Then Return True
                '中間
                If limitMaxVal < .ShichosonChukanToukiHasseiZei OrElse limitMinVal > .ShichosonChukanToukiHasseiZei Then Return True
                ' The municipal interim row contributes its four movement amounts here and its
                ' closing amount in the municipal closing block.
                If limitMaxVal < .ShichosonChukanJutoTorikuzushiNofu OrElse limitMinVal > .ShichosonChukanJutoTorikuzushiNofu Then Return True
                If limitMaxVal < .ShichosonChukanKaribaraiKeiriNofu OrElse limitMinVal > .ShichosonChukanKaribaraiKeiriNofu Then Return True
                If limitMaxVal < .ShichosonChukanSonkinKeiriNofu OrElse limitMinVal > .ShichosonChukanSonkinKeiriNofu Then Return True
                '確定
                If limitMaxVal < .ShichosonKakuteiToukiHasseiKampuZei OrElse limitMinVal > .ShichosonKakuteiToukiHasseiKampuZei Then Return True
                ' Like the prefectural final row, the municipal final row tests both its payment
                ' and refund accruals. Its payment closing amount is in the municipal closing
                ' block, and its refund closing amount is checked on its own after the other-tax
                ' closings.
                If limitMaxVal < .ShichosonKakuteiToukiHasseiNoufuZei OrElse limitMinVal > .ShichosonKakuteiToukiHasseiNoufuZei Then Return True
                '事業税
                '1
                If limitMaxVal < .Jigyo1KishuMinouZei OrElse limitMinVal > .Jigyo1KishuMinouZei Then Return True
                ' The enterprise tax rows have no Kampu fields. Their accrual amounts
                ' Jigyo1ToukiHasseiZei and Jigyo2ToukiHasseiZei are not in these blocks but are
                ' checked among the enterprise closing amounts, so they still count toward layer
                ' B.
                If limitMaxVal < .Jigyo1JutoTorikuzushiNofu OrElse limitMinVal > .Jigyo1JutoTorikuzushiNofu Then Return True
                If limitMaxVal < .Jigyo1KaribaraiKeiriNofu OrElse limitMinVal > .Jigyo1KaribaraiKeiriNofu Then Return True
                If limitMaxVal < .Jigyo1SonkinKeiriNofu OrElse limitMinVal > .Jigyo1SonkinKeiriNofu Then Return True
                '2
                If limitMaxVal < .Jigyo2KishuMinouZei OrElse limitMinVal > .Jigyo2KishuMinouZei Then Return True
                ' Enterprise period 2 tests the same four movement amounts as period 1.
                If limitMaxVal < .Jigyo2JutoTorikuzushiNofu OrElse limitMinVal > .Jigyo2JutoTorikuzushiNofu Then Return True
                If limitMaxVal < .Jigyo2KaribaraiKeiriNofu OrElse limitMinVal > .Jigyo2KaribaraiKeiriNofu Then Return True
                If limitMaxVal < .Jigyo2SonkinKeiriNofu OrElse limitMinVal > .Jigyo2SonkinKeiriNofu Then Return True
                '中間
                If limitMaxVal < .JigyoChukanToukiHasseiZei OrElse limitMinVal > .JigyoChukanToukiHasseiZei Then Return True
                ' The enterprise interim block also covers JigyoChukanToukiHasseiZei, on the line
                ' above. Its closing amount, JigyoChukanKimatsuMinouZei, is checked in the
                ' enterprise closing block.
                If limitMaxVal < .JigyoChukanJutoTorikuzushiNofu OrElse limitMinVal > .JigyoChukanJutoTorikuzushiNofu Then Return True
                If limitMaxVal < .JigyoChukanKaribaraiKeiriNofu OrElse limitMinVal > .JigyoChukanKaribaraiKeiriNofu Then Return True
                If limitMaxVal < .JigyoChukanSonkinKeiriNofu OrElse limitMinVal > .JigyoChukanSonkinKeiriNofu Then Return True
                'その他関連納付税額
                '17
                If limitMaxVal < .OtherSannyuRishiKishuGaku OrElse limitMinVal > .OtherSannyuRishiKishuGaku Then Return True
                ' Each numbered other-tax group from 17 to 26 tests five amounts in the order
                ' Kishu, Touki, Juto, Karibarai and Sonkin. The matching Kimatsu closing amount of
                ' each group is checked in the other-tax closing block.
                If limitMaxVal < .OtherSannyuRishiToukiGaku OrElse limitMinVal > .OtherSannyuRishiToukiGaku Then Return True
                If limitMaxVal < .OtherSannyuRishiJutoGaku OrElse limitMinVal > .OtherSannyuRishiJutoGaku Then Return True
                If limitMaxVal < .OtherSannyuRishiKaribaraiGaku OrElse limitMinVal > .OtherSannyuRishiKaribaraiGaku Then Return True
                If limitMaxVal < .OtherSannyuRishiSonkinGaku OrElse limitMinVal > .OtherSannyuRishiSonkinGaku Then Return True
                '18
                If limitMaxVal < .OtherSannyuEntaiKishuGaku OrElse limitMinVal > .OtherSannyuEntaiKishuGaku Then Return True
                If limitMaxVal < .OtherSannyuEntaiToukiGaku OrElse limitMinVal > .OtherSannyuEntaiToukiGaku Then Return True
                If limitMaxVal < .OtherSannyuEntaiJutoGaku OrElse limitMinVal > .OtherSannyuEntaiJutoGaku Then Return True
                If limitMaxVal < .OtherSannyuEntaiKaribaraiGaku OrElse limitMinVal > .OtherSannyuEntaiKaribaraiGaku Then Return True
                If limitMaxVal < .OtherSannyuEntaiSonkinGaku OrElse limitMinVal > .OtherSannyuEntaiSonkinGaku Then Return True
                '19
                If limitMaxVal < .OtherSannyuZeimoku1KishuGaku OrElse limitMinVal > .OtherSannyuZeimoku1KishuGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku1ToukiGaku OrElse limitMinVal > .OtherSannyuZeimoku1ToukiGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku1JutoGaku OrElse limitMinVal > .OtherSannyuZeimoku1JutoGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku1KaribaraiGaku OrElse limitMinVal > .OtherSannyuZeimoku1KaribaraiGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku1SonkinGaku OrElse limitMinVal > .OtherSannyuZeimoku1SonkinGaku Then Return True
                '20
                If limitMaxVal < .OtherSannyuZeimoku2KishuGaku OrElse limitMinVal > .OtherSannyuZeimoku2KishuGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku2ToukiGaku OrElse limitMinVal > .OtherSannyuZeimoku2ToukiGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku2JutoGaku OrElse limitMinVal > .OtherSannyuZeimoku2JutoGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku2KaribaraiGaku OrElse limitMinVal > .OtherSannyuZeimoku2KaribaraiGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku2SonkinGaku OrElse limitMinVal > .OtherSannyuZeimoku2SonkinGaku Then Return True
                '21
                If limitMaxVal < .OtherFusannyuKasanKishuGaku OrElse limitMinVal > .OtherFusannyuKasanKishuGaku Then Return True
                ' The Fusannyu groups from 21 to 26 keep the same five-amount order as the Sannyu
                ' groups above, so the same position in each group always holds the same kind of
                ' amount.
                If limitMaxVal < .OtherFusannyuKasanToukiGaku OrElse limitMinVal > .OtherFusannyuKasanToukiGaku Then Return True
                If limitMaxVal < .OtherFusannyuKasanJutoGaku OrElse limitMinVal > .OtherFusannyuKasanJutoGaku Then Return True
                If limitMaxVal < .OtherFusannyuKasanKaribaraiGaku OrElse limitMinVal > .OtherFusannyuKasanKaribaraiGaku Then Return True
                If limitMaxVal < .OtherFusannyuKasanSonkinGaku OrElse limitMinVal > .OtherFusannyuKasanSonkinGaku Then Return True
                '22
                If limitMaxVal < .OtherFusannyuEntaiZeiKishuGaku OrElse limitMinVal > .OtherFusannyuEntaiZeiKishuGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiZeiToukiGaku OrElse limitMinVal > .OtherFusannyuEntaiZeiToukiGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiZeiJutoGaku OrElse limitMinVal > .OtherFusannyuEntaiZeiJutoGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiZeiKaribaraiGaku OrElse limitMinVal > .OtherFusannyuEntaiZeiKaribaraiGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiZeiSonkinGaku OrElse limitMinVal > .OtherFusannyuEntaiZeiSonkinGaku Then Return True
                '23
                If limitMaxVal < .OtherFusannyuEntaiKinKishuGaku OrElse limitMinVal > .OtherFusannyuEntaiKinKishuGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiKinToukiGaku OrElse limitMinVal > .OtherFusannyuEntaiKinToukiGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiKinJutoGaku OrElse limitMinVal > .OtherFusannyuEntaiKinJutoGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiKinKaribaraiGaku OrElse limitMinVal > .OtherFusannyuEntaiKinKaribaraiGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiKinSonkinGaku OrElse limitMinVal > .OtherFusannyuEntaiKinSonkinGaku Then Return True
                '24
                If limitMaxVal < .OtherFusannyuKataiZeiKishuGaku OrElse limitMinVal > .OtherFusannyuKataiZeiKishuGaku Then Return True
                If limitMaxVal < .OtherFusannyuKataiZeiToukiGaku OrElse limitMinVal > .OtherFusannyuKataiZeiToukiGaku Then Return True
                If limitMaxVal < .OtherFusannyuKataiZeiJutoGaku OrElse limitMinVal > .OtherFusannyuKataiZeiJutoGaku Then Return True
                If limitMaxVal < .OtherFusannyuKataiZeiKaribaraiGaku OrElse limitMinVal > .OtherFusannyuKataiZeiKaribaraiGaku Then Return True
                If limitMaxVal < .OtherFusannyuKataiZeiSonkinGaku OrElse limitMinVal > .OtherFusannyuKataiZeiSonkinGaku Then Return True
                '25
                If limitMaxVal < .OtherFusannyuZeimoku1ZeiKishuGaku OrElse limitMinVal > .OtherFusannyuZeimoku1ZeiKishuGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku1ZeiToukiGaku OrElse limitMinVal > .OtherFusannyuZeimoku1ZeiToukiGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku1ZeiJutoGaku OrElse limitMinVal > .OtherFusannyuZeimoku1ZeiJutoGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku1ZeiKaribaraiGaku OrElse limitMinVal > .OtherFusannyuZeimoku1ZeiKaribaraiGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku1ZeiSonkinGaku OrElse limitMinVal > .OtherFusannyuZeimoku1ZeiSonkinGaku Then Return True
                '26
                If limitMaxVal < .OtherFusannyuZeimoku2ZeiKishuGaku OrElse limitMinVal > .OtherFusannyuZeimoku2ZeiKishuGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku2ZeiToukiGaku OrElse limitMinVal > .OtherFusannyuZeimoku2ZeiToukiGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku2ZeiJutoGaku OrElse limitMinVal > .OtherFusannyuZeimoku2ZeiJutoGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku2ZeiKaribaraiGaku OrElse limitMinVal > .OtherFusannyuZeimoku2ZeiKaribaraiGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku2ZeiSonkinGaku OrElse limitMinVal > .OtherFusannyuZeimoku2ZeiSonkinGaku Then Return True

                ' The closing and total amounts are checked after the movement amounts. The order
                ' does not change the result, because any single out-of-range amount returns True.
                If limitMaxVal < .Hojin1KimatsuMinouZei OrElse limitMinVal > .Hojin1KimatsuMinouZei Then Return True
                ' Together with the line above, ten national amounts are tested in this block: the
                ' closing amounts of Hojin1, Hojin2, HojinChukan and HojinKakutei, and all six
                ' HojinTotal columns.
                If limitMaxVal < .Hojin2KimatsuMinouZei OrElse limitMinVal > .Hojin2KimatsuMinouZei Then Return True
                If limitMaxVal < .HojinChukanKimatsuMinouZei OrElse limitMinVal > .HojinChukanKimatsuMinouZei Then Return True
                If limitMaxVal < .HojinKakuteiKimatsuMinouZei OrElse limitMinVal > .HojinKakuteiKimatsuMinouZei Then Return True
                If limitMaxVal < .HojinTotalKishuMinouZei OrElse limitMinVal > .HojinTotalKishuMinouZei Then Return True
                If limitMaxVal < .HojinTotalToukiHasseiZei OrElse limitMinVal > .HojinTotalToukiHasseiZei Then Return True
                If limitMaxVal < .HojinTotalJutoTorikuzushiNofu OrElse limitMinVal > .HojinTotalJutoTorikuzushiNofu Then Return True
                If limitMaxVal < .HojinTotalKaribaraiKeiriNofu OrElse limitMinVal > .HojinTotalKaribaraiKeiriNofu Then Return True
                If limitMaxVal < .HojinTotalSonkinKeiriNofu OrElse limitMinVal > .HojinTotalSonkinKeiriNofu Then Return True
                If limitMaxVal < .HojinTotalKimatsuMinouZei OrElse limitMinVal > .HojinTotalKimatsuMinouZei Then Return True

                ' These are the prefectural closing and total amounts.
                ' DofukenChukanKimatsuMinouZei, DofukenTotalSonkinKeiriNofu and
                ' DofukenKakuteiKimatsuMinouNoufuZei are not here; they are checked in the last
                ' block, so they still count toward the result.
                If limitMaxVal < .Dofuken1KimatsuMinouZei OrElse limitMinVal > .Dofuken1KimatsuMinouZei Then Return True
                If limitMaxVal < .Dofuken2KimatsuMinouZei OrElse limitMinVal > .Dofuken2KimatsuMinouZei Then Return True
                If limitMaxVal < .DofukenKakuteiKimatsuMinouKampuZei OrElse limitMinVal > .DofukenKakuteiKimatsuMinouKampuZei Then Return True
                If limitMaxVal < .DofukenTotalKishuMinouZei OrElse limitMinVal > .DofukenTotalKishuMinouZei Then Return True
                If limitMaxVal < .DofukenTotalToukiHasseiZei OrElse limitMinVal > .DofukenTotalToukiHasseiZei Then Return True
                If limitMaxVal < .DofukenTotalJutoTorikuzushiNofu OrElse limitMinVal > .DofukenTotalJutoTorikuzushiNofu Then Return True
                If limitMaxVal < .DofukenTotalKaribaraiKeiriNofu OrElse limitMinVal > .DofukenTotalKaribaraiKeiriNofu Then Return True
                If limitMaxVal < .DofukenTotalKimatsuMinouZei OrElse limitMinVal > .DofukenTotalKimatsuMinouZei Then Return True

                ' These are the municipal closing and total amounts, including the final-return
                ' payment closing amount. The refund closing amount
                ' ShichosonKakuteiKimatsuMinouKampuZei is checked separately after the other-tax
                ' closings.
                If limitMaxVal < .Shichoson1KimatsuMinouZei OrElse limitMinVal > .Shichoson1KimatsuMinouZei Then Return True
                If limitMaxVal < .Shichoson2KimatsuMinouZei OrElse limitMinVal > .Shichoson2KimatsuMinouZei Then Return True
                If limitMaxVal < .ShichosonChukanKimatsuMinouZei OrElse limitMinVal > .ShichosonChukanKimatsuMinouZei Then Return True
                If limitMaxVal < .ShichosonKakuteiKimatsuMinouNoufuZei OrElse limitMinVal > .ShichosonKakuteiKimatsuMinouNoufuZei Then Return True
                If limitMaxVal < .ShichosonTotalKishuMinouZei OrElse limitMinVal > .ShichosonTotalKishuMinouZei Then Return True
                If limitMaxVal < .ShichosonTotalToukiHasseiZei OrElse limitMinVal > .ShichosonTotalToukiHasseiZei Then Return True
                If limitMaxVal < .ShichosonTotalJutoTorikuzushiNofu OrElse limitMinVal > .ShichosonTotalJutoTorikuzushiNofu Then Return True
                If limitMaxVal < .ShichosonTotalKaribaraiKeiriNofu OrElse limitMinVal > .ShichosonTotalKaribaraiKeiriNofu Then Return True
                If limitMaxVal < .ShichosonTotalSonkinKeiriNofu OrElse limitMinVal > .ShichosonTotalSonkinKeiriNofu Then Return True
                If limitMaxVal < .ShichosonTotalKimatsuMinouZei OrElse limitMinVal > .ShichosonTotalKimatsuMinouZei Then Return True

                ' This block covers the enterprise accruals and closings of both periods, the
                ' interim closing, and all six enterprise total columns. These are the accrual
                ' amounts that the movement blocks above leave out.
                If limitMaxVal < .Jigyo1ToukiHasseiZei OrElse limitMinVal > .Jigyo1ToukiHasseiZei Then Return True
                If limitMaxVal < .Jigyo1KimatsuMinouZei OrElse limitMinVal > .Jigyo1KimatsuMinouZei Then Return True
                If limitMaxVal < .Jigyo2ToukiHasseiZei OrElse limitMinVal > .Jigyo2ToukiHasseiZei Then Return True
                If limitMaxVal < .Jigyo2KimatsuMinouZei OrElse limitMinVal > .Jigyo2KimatsuMinouZei Then Return True
                If limitMaxVal < .JigyoChukanKimatsuMinouZei OrElse limitMinVal > .JigyoChukanKimatsuMinouZei Then Return True
                If limitMaxVal < .JigyoTotalKishuMinouZei OrElse limitMinVal > .JigyoTotalKishuMinouZei Then Return True
                If limitMaxVal < .JigyoTotalToukiHasseiZei OrElse limitMinVal > .JigyoTotalToukiHasseiZei Then Return True
                If limitMaxVal < .JigyoTotalJutoTorikuzushiNofu OrElse limitMinVal > .JigyoTotalJutoTorikuzushiNofu Then Return True
                If limitMaxVal < .JigyoTotalKaribaraiKeiriNofu OrElse limitMinVal > .JigyoTotalKaribaraiKeiriNofu Then Return True
                If limitMaxVal < .JigyoTotalSonkinKeiriNofu OrElse limitMinVal > .JigyoTotalSonkinKeiriNofu Then Return True
                If limitMaxVal < .JigyoTotalKimatsuMinouZei OrElse limitMinVal > .JigyoTotalKimatsuMinouZei Then Return True

                ' This block holds the ten closing amounts of the other-tax groups 17 to 26, one
                ' per group, in the same order as the groups above.
                If limitMaxVal < .OtherSannyuRishiKimatsuGaku OrElse limitMinVal > .OtherSannyuRishiKimatsuGaku Then Return True
                If limitMaxVal < .OtherSannyuEntaiKimatsuGaku OrElse limitMinVal > .OtherSannyuEntaiKimatsuGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku1KimatsuGaku OrElse limitMinVal > .OtherSannyuZeimoku1KimatsuGaku Then Return True
                If limitMaxVal < .OtherSannyuZeimoku2KimatsuGaku OrElse limitMinVal > .OtherSannyuZeimoku2KimatsuGaku Then Return True
                If limitMaxVal < .OtherFusannyuKasanKimatsuGaku OrElse limitMinVal > .OtherFusannyuKasanKimatsuGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiZeiKimatsuGaku OrElse limitMinVal > .OtherFusannyuEntaiZeiKimatsuGaku Then Return True
                If limitMaxVal < .OtherFusannyuEntaiKinKimatsuGaku OrElse limitMinVal > .OtherFusannyuEntaiKinKimatsuGaku Then Return True
                If limitMaxVal < .OtherFusannyuKataiZeiKimatsuGaku OrElse limitMinVal > .OtherFusannyuKataiZeiKimatsuGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku1ZeiKimatsuGaku OrElse limitMinVal > .OtherFusannyuZeimoku1ZeiKimatsuGaku Then Return True
                If limitMaxVal < .OtherFusannyuZeimoku2ZeiKimatsuGaku OrElse limitMinVal > .OtherFusannyuZeimoku2ZeiKimatsuGaku Then Return True

                ' This single test covers the municipal final-return refund closing amount, the
                ' one municipal amount left out of the municipal closing block.
                If limitMaxVal < .ShichosonKakuteiKimatsuMinouKampuZei OrElse limitMinVal > .ShichosonKakuteiKimatsuMinouKampuZei Then Return True

                'CheckB05x02（他）
                If limitMaxVal < .DofukenChukanKimatsuMinouZei OrElse limitMinVal > .DofukenChukanKimatsuMinouZei Then Return True
                ' These three amounts complete the prefectural set. Without this block, a large
                ' DofukenTotalSonkinKeiriNofu, for example 2,000,000,000, would no longer select
                ' layer B.
                If limitMaxVal < .DofukenTotalSonkinKeiriNofu OrElse limitMinVal > .DofukenTotalSonkinKeiriNofu Then Return True
                If limitMaxVal < .DofukenKakuteiKimatsuMinouNoufuZei OrElse limitMinVal > .DofukenKakuteiKimatsuMinouNoufuZei Then Return True
            End With
        End Function

        ''' <summary>
        ''' This method is public, but it indexes row 0 of M_HtsB05x02 without a count check. A
        ''' caller other than OutputEdit has to supply a table with at least one row, as
        ''' CheckDataSet does.
        ''' </summary>
        Public Sub EditDataSet(Report As EngineBase, info As OutputInfoItem)
            ' EditDataSet builds fresh typed sets from info.Data on every call, so the writer
            ' works on merged copies of the tables. The three tables are looked up by literal
            ' name, and those names have to match the typed table names for the rows to land where
            ' EditDataSetB05x02 reads them.
            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim b05x02 As New HtsB05x02Data
            common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(info.Data.Tables("M_HtsBasicInfo"))
            b05x02.Merge(info.Data.Tables("M_HtsB05x02"))

            ' The typed sets exist only for the length of this call. They are created before
            ' EditDataSetB05x02 runs and disposed after it returns, so nothing written to the form
            ' may depend on them afterwards.
            EditDataSetB05x02(Report, common, b05x02, htsBasic)

            ' Disposal acts only on the local typed copies. The tables inside info.Data, which
            ' CheckDataSet filled, stay as they were for any later reader of info.
            common.Dispose()
            htsBasic.Dispose()
            b05x02.Dispose()
        End Sub
        ''' <summary>
        ''' Makes sure each of the three tables in ds holds at least one row. A missing row gets
        ''' only JimushoID and NaibuID; every other column keeps the defaults of a new typed row.
        ''' </summary>
        Private Sub CheckDataSet(ds As DataSet)
            ' CheckDataSet works on typed copies so it can use the typed Count and new-row
            ' helpers. It then writes the result back into ds with Merge.
            Dim common As New CmmKomonsakiInfoData
            Dim htsBasic As New HtsBasicInfoData
            Dim b05x02 As New HtsB05x02Data
            ' Each table is merged by name into a typed set of matching schema. If a name did not
            ' match, DataSet.Merge would add a separate table instead of filling the typed one,
            ' and the Count checks below would then see 0.
            common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
            htsBasic.Merge(ds.Tables("M_HtsBasicInfo"))
            b05x02.Merge(ds.Tables("M_HtsB05x02"))

            ' Only an empty table gets a filler row. A table that already has rows is left as it
            ' is, and later code reads row 0 only.
            If common.M_CmmKomonsakiInfo.Count = 0 Then
                ' NewM_CmmKomonsakiInfoRow returns a detached row that carries the table's column
                ' defaults. It joins the table, and Count rises to 1, only at the Add call further
                ' down.
                Dim row = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
                ' The key values come from UserContext, so the filler row belongs to the current
                ' context rather than to any key found in ds.
                row.JimushoID = UserContext.JimushoID
                ' NaibuID is read through UserContext.Komonsaki. That object has to be available
                ' whenever any one of the three tables arrives empty.
                row.NaibuID = UserContext.Komonsaki.NaibuID
                ' After this Add the typed copy has exactly one row. It reaches ds only through
                ' the Merge calls at the end of the method.
                common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(row)
            End If
            ' The three emptiness checks are independent of each other. Any mix of empty and
            ' filled tables is handled, and each empty table gets exactly one filler row.
            If htsBasic.M_HtsBasicInfo.Count = 0 Then
                Dim row = htsBasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                htsBasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
            End If
            ' When M_HtsB05x02 is empty, this filler row is what IsShukushoLayer and EditDataSet
            ' read as row 0.
            If b05x02.M_HtsB05x02.Count = 0 Then
                Dim row = b05x02.M_HtsB05x02.NewM_HtsB05x02Row
                row.JimushoID = UserContext.JimushoID
                row.NaibuID = UserContext.Komonsaki.NaibuID
                ' Once this row is added, b05x02.M_HtsB05x02(0) exists in the copy.
                ' IsShukushoLayer and EditDataSet can then index row 0 after the merge below.
                b05x02.M_HtsB05x02.AddM_HtsB05x02Row(row)
            End If

            ' Merging back into ds is what makes the added rows visible to IsShukushoLayer and
            ' EditDataSet, which re-read the tables from info.Data. The merge happens before the
            ' typed sets are disposed below.
            ds.Merge(common.M_CmmKomonsakiInfo)
            ' DataSet.Merge matches the target table by name, so each typed table is merged into
            ' the ds table it was read from. A table that had no rows to begin with gains exactly
            ' the one filler row.
            ds.Merge(htsBasic.M_HtsBasicInfo)
            ds.Merge(b05x02.M_HtsB05x02)

            ' The typed sets are disposed only after all three Merge calls have read from them.
            common.Dispose()
            htsBasic.Dispose()
            b05x02.Dispose()
        End Sub
        ''' <summary>
        ''' Writes every cell of the schedule from row 0 of M_HtsB05x02. The header period and
        ''' company name come from UserContext.Komonsaki, not from the row. Each closing cell
        ''' (column 06) uses one of two patterns. The one ending in "##0" forces a 0 digit; the
        ''' all-"#" one has no forced digit. So a zero closing amount shows as 0 only when the test
        ''' above it finds a nonzero input amount.
        ''' </summary>
        Private Sub EditDataSetB05x02(report As EngineBase, _
                                                 common As CmmKomonsakiInfoData, _
                                                 b05x02 As HtsB05x02Data, _
                                                 htsBasic As HtsBasicInfoData)
            '2.共通項目の設定
            '期間
            ReportText(report, "WR-B000-000-ZGYO-ZI", CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ' The header period comes from UserContext.Komonsaki, not from the per-tax periods
            ' stored on the row.
            ReportText(report, "WR-B000-000-ZGYO-IT", CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))

            'ヘッダ
            '#1806
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)
            ' Row 0 is the only row printed. Any further rows in M_HtsB05x02 are ignored.
            With b05x02.M_HtsB05x02(0)

                ' Each date is split into an era-year cell ("gy"), a month cell and a day cell.
                ' The cells stay unwritten when the date is null, so nothing is printed for a
                ' missing date. Month and day pass through NRSetFormat with a two-place "##"
                ' pattern.
                If Not .IsHojin1JigyoNendoFromNull Then
                    ReportText(report, "WR-B050-020-Z-ZG-MY-01", CreateDateStringYmd(.NHojin1JigyoNendoFrom, "gy"))
                    ReportText(report, "WA-B050-020-Z-ZMM-01", NRSetFormat(CreateDateStringYmd(.NHojin1JigyoNendoFrom, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-ZDD-01", NRSetFormat(CreateDateStringYmd(.NHojin1JigyoNendoFrom, "d"), "##", 2, False))
                End If
                ' The To date has its own null test. A row with only a start date therefore prints
                ' the start cells and leaves the three end cells unwritten.
                If Not .IsHojin1JigyoNendoToNull Then
                    ReportText(report, "WR-B050-020-Z-IG-MY-01", CreateDateStringYmd(.NHojin1JigyoNendoTo, "gy"))
                    ReportText(report, "WA-B050-020-Z-IMM-01", NRSetFormat(CreateDateStringYmd(.NHojin1JigyoNendoTo, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-IDD-01", NRSetFormat(CreateDateStringYmd(.NHojin1JigyoNendoTo, "d"), "##", 2, False))
                End If

                '1閉鎖機関）
                ReportText(report, "WA-B050-020-01-01-SOTO", NRSetFormat(.NHojin1KishuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ' Every period row pairs a -SOTO cell, read from the Kampu field, with a plain
                ' cell. Only the plain closing cell is subject to the forced 0 rule.
                ReportText(report, "WA-B050-020-01-01", NRSetFormat(.NHojin1KishuMinouZei, "#,###,###,###,###", 19, True))
                ' Period rows write columns 01, 03, 04, 05 and 06 only. There is no column 02
                ' here, and each written column has a -SOTO twin read from the matching Kampu
                ' field.
                ReportText(report, "WA-B050-020-01-03-SOTO", NRSetFormat(.NHojin1JutoTorikuzushiNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-01-03", NRSetFormat(.NHojin1JutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-01-04-SOTO", NRSetFormat(.NHojin1KaribaraiKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-01-04", NRSetFormat(.NHojin1KaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-01-05-SOTO", NRSetFormat(.NHojin1SonkinKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-01-05", NRSetFormat(.NHojin1SonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ' The -SOTO closing cell is written with the all-# pattern in every case. A zero
                ' refund closing amount therefore never gets a forced digit, whatever the movement
                ' amounts are.
                ReportText(report, "WA-B050-020-01-06-SOTO", NRSetFormat(.NHojin1KimatsuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ' The period 1 closing cell forces the 0 digit once any of these four amounts is
                ' nonzero; the Kampu amounts are not part of this test. For example, with
                ' Hojin1KishuMinouZei at 50,000 and a closing amount of 0, the cell shows 0. With
                ' all four at 0, the same closing value gets no forced digit.
                If .Hojin1KishuMinouZei = 0 _
                   AndAlso .Hojin1JutoTorikuzushiNofu = 0 _
                   AndAlso .Hojin1KaribaraiKeiriNofu = 0 _
                   AndAlso .Hojin1SonkinKeiriNofu = 0 Then
                    ' For example, with all four movement amounts at 0 and a closing amount of
                    ' 30,000, this branch still prints the digits of 30,000. The choice of pattern
                    ' matters only when the closing amount itself is 0.
                    ReportText(report, "WA-B050-020-01-06", NRSetFormat(.NHojin1KimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ' Both branches write the same object with the same field; only the pattern
                    ' string differs. A change to the cell name or to the field has to be made in
                    ' both branches.
                    ReportText(report, "WA-B050-020-01-06", NRSetFormat(.NHojin1KimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                ' Period 2 uses the suffix -02 for its date cells. Across the form the date
                ' suffixes follow the printed row numbers 01, 02, 06, 07, 12, 13, 17 and 18, not a
                ' running count.
                If Not .IsHojin2JigyoNendoFromNull Then
                    ReportText(report, "WR-B050-020-Z-ZG-MY-02", CreateDateStringYmd(.NHojin2JigyoNendoFrom, "gy"))
                    ReportText(report, "WA-B050-020-Z-ZMM-02", NRSetFormat(CreateDateStringYmd(.NHojin2JigyoNendoFrom, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-ZDD-02", NRSetFormat(CreateDateStringYmd(.NHojin2JigyoNendoFrom, "d"), "##", 2, False))
                End If
                If Not .IsHojin2JigyoNendoToNull Then
                    ReportText(report, "WR-B050-020-Z-IG-MY-02", CreateDateStringYmd(.NHojin2JigyoNendoTo, "gy"))
                    ReportText(report, "WA-B050-020-Z-IMM-02", NRSetFormat(CreateDateStringYmd(.NHojin2JigyoNendoTo, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-IDD-02", NRSetFormat(CreateDateStringYmd(.NHojin2JigyoNendoTo, "d"), "##", 2, False))
                End If

                '2閉鎖機関）
                ReportText(report, "WA-B050-020-02-01-SOTO", NRSetFormat(.NHojin2KishuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ' Period 2 mirrors period 1 cell for cell, with names ending in -02-xx and its own
                ' zero test for column 06.
                ReportText(report, "WA-B050-020-02-01", NRSetFormat(.NHojin2KishuMinouZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-02-03-SOTO", NRSetFormat(.NHojin2JutoTorikuzushiNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-02-03", NRSetFormat(.NHojin2JutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-02-04-SOTO", NRSetFormat(.NHojin2KaribaraiKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-02-04", NRSetFormat(.NHojin2KaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-02-05-SOTO", NRSetFormat(.NHojin2SonkinKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-02-05", NRSetFormat(.NHojin2SonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-02-06-SOTO", NRSetFormat(.NHojin2KimatsuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ' Only the plain Hojin2 movement amounts choose the pattern here. The Kampu
                ' amounts shown in the -SOTO cells play no part in it.
                If .Hojin2KishuMinouZei = 0 _
                   AndAlso .Hojin2JutoTorikuzushiNofu = 0 _
                   AndAlso .Hojin2KaribaraiKeiriNofu = 0 _
                   AndAlso .Hojin2SonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-02-06", NRSetFormat(.NHojin2KimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-02-06", NRSetFormat(.NHojin2KimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '3（中間申告分）
                ReportText(report, "WA-B050-020-03-02", NRSetFormat(.NHojinChukanToukiHasseiZei, "#,###,###,###,###", 19, True))
                ' The interim row 03 has no column 01 and no -SOTO cells. Its cells start at
                ' column 02, the accrual of the period.
                ReportText(report, "WA-B050-020-03-03", NRSetFormat(.NHojinChukanJutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-03-04", NRSetFormat(.NHojinChukanKaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-03-05", NRSetFormat(.NHojinChukanSonkinKeiriNofu, "#,###,###,###,###", 19, True))
                '納付すべき税額がない場合は「0」と表示するように修正　H26.01.31 依頼番号070
                If .HojinChukanToukiHasseiZei = 0 _
                   AndAlso .HojinChukanJutoTorikuzushiNofu = 0 _
                   AndAlso .HojinChukanKaribaraiKeiriNofu = 0 _
                   AndAlso .HojinChukanSonkinKeiriNofu = 0 _
                   AndAlso .HojinChukanKimatsuMinouZei = 0 Then
                    ' Unlike the period rows, this test also includes HojinChukanKimatsuMinouZei
                    ' itself. A nonzero closing amount prints its digits under either pattern, so
                    ' only a zero result depends on the four movement amounts.
                    ReportText(report, "WA-B050-020-03-06", NRSetFormat(.NHojinChukanKimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-03-06", NRSetFormat(.NHojinChukanKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '4（確定申告分）
                ''2015-05-28=============
                If ReportCommonInfo.Instance.Etax Then
                    ' With e-filing, the final-return accrual and its refund part are summed into
                    ' one cell, and the separate HojinKakuteiToukiHasseiZeiKampu cell is not
                    ' written. For example, 120,000 and 30,000 print as 150,000. Without e-filing,
                    ' the two amounts stay in their own cells.
                    Dim hojinKakuteiToukiHasseiZeiTotal As Decimal = .HojinKakuteiToukiHasseiZei + .HojinKakuteiToukiHasseiZeiKampu
                    ' The sum is a plain Decimal, not an N-prefixed field, so NRSetFormat always
                    ' receives a number here. A zero sum gets no forced digit under this pattern.
                    ReportText(report, "WA-B050-020-04-02", NRSetFormat(hojinKakuteiToukiHasseiZeiTotal, "#,###,###,###,###", 19, True))
                Else
                    ' Unlike the other cells, this object name has no WA- prefix. It has to match
                    ' the form object exactly, together with its "-S" twin.
                    ReportText(report, "HojinKakuteiToukiHasseiZeiKampu", NRSetFormat(.NHojinKakuteiToukiHasseiZeiKampu, "#,###,###,###,###", 19, True))
                    ' Without e-filing, cell 04-02 holds only the plain accrual, and the refund
                    ' part is written to its own object above. With e-filing, that object is not
                    ' written at all.
                    ReportText(report, "WA-B050-020-04-02", NRSetFormat(.NHojinKakuteiToukiHasseiZei, "#,###,###,###,###", 19, True))
                End If
                ' The refund closing cell forces the 0 digit whenever a refund accrual exists,
                ' regardless of the plain accrual.
                If .HojinKakuteiToukiHasseiZeiKampu <> 0 Then
                    ' Like the accrual object, this refund closing object is addressed by a name
                    ' without the WA- prefix. It is written on both the e-filing and the paper
                    ' path, because this test sits outside the Etax branch.
                    ReportText(report, "HojinKakuteiKimatsuMinouZeiKampu", NRSetFormat(.NHojinKakuteiKimatsuMinouZeiKampu, "#,###,###,###,##0", 19, True))
                Else
                    ReportText(report, "HojinKakuteiKimatsuMinouZeiKampu", NRSetFormat(.NHojinKakuteiKimatsuMinouZeiKampu, "#,###,###,###,###", 19, True))
                End If
                ' The test depends only on HojinKakuteiToukiHasseiZei; the other movement columns
                ' of this row play no part in it.
                If .HojinKakuteiToukiHasseiZei <> 0 Then
                    ' For example, HojinKakuteiToukiHasseiZei at 80,000 with a closing amount of 0
                    ' prints 0. An accrual of 0 leaves a zero closing amount without a forced
                    ' digit.
                    ReportText(report, "WA-B050-020-04-06", NRSetFormat(.NHojinKakuteiKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                Else
                    ReportText(report, "WA-B050-020-04-06", NRSetFormat(.NHojinKakuteiKimatsuMinouZei, "#,###,###,###,###", 19, True))
                End If
                ''=================================

                ReportText(report, "WA-B050-020-05-01", NRSetFormat(.NHojinTotalKishuMinouZei, "#,###,###,###,###", 19, True))
                ' The national totals row 05 writes columns 01 to 05 and has no -SOTO cells and no
                ' dates.
                ReportText(report, "WA-B050-020-05-02", NRSetFormat(.NHojinTotalToukiHasseiZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-05-03", NRSetFormat(.NHojinTotalJutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-05-04", NRSetFormat(.NHojinTotalKaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-05-05", NRSetFormat(.NHojinTotalSonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ' In the totals row, a zero closing total shows as 0 when any of the five total
                ' movement amounts is nonzero.
                If .HojinTotalKishuMinouZei = 0 _
                   AndAlso .HojinTotalToukiHasseiZei = 0 _
                   AndAlso .HojinTotalJutoTorikuzushiNofu = 0 _
                   AndAlso .HojinTotalKaribaraiKeiriNofu = 0 _
                   AndAlso .HojinTotalSonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-05-06", NRSetFormat(.NHojinTotalKimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-05-06", NRSetFormat(.NHojinTotalKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '6（閉鎖機関）
                If Not .IsDofuken1JigyoNendoFromNull Then
                    ' Row 06 starts the prefectural block. It uses the same date and amount layout
                    ' as national row 01 but reads the Dofuken1 fields.
                    ReportText(report, "WR-B050-020-Z-ZG-MY-06", CreateDateStringYmd(.NDofuken1JigyoNendoFrom, "gy"))
                    ReportText(report, "WA-B050-020-Z-ZMM-06", NRSetFormat(CreateDateStringYmd(.NDofuken1JigyoNendoFrom, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-ZDD-06", NRSetFormat(CreateDateStringYmd(.NDofuken1JigyoNendoFrom, "d"), "##", 2, False))
                End If
                If Not .IsDofuken1JigyoNendoToNull Then
                    ReportText(report, "WR-B050-020-Z-IG-MY-06", CreateDateStringYmd(.NDofuken1JigyoNendoTo, "gy"))
                    ReportText(report, "WA-B050-020-Z-IMM-06", NRSetFormat(CreateDateStringYmd(.NDofuken1JigyoNendoTo, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-IDD-06", NRSetFormat(CreateDateStringYmd(.NDofuken1JigyoNendoTo, "d"), "##", 2, False))
                End If

                '1閉鎖機関）
                ReportText(report, "WA-B050-020-06-01-SOTO", NRSetFormat(.NDofuken1KishuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-06-01", NRSetFormat(.NDofuken1KishuMinouZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-06-03-SOTO", NRSetFormat(.NDofuken1JutoTorikuzushiNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-06-03", NRSetFormat(.NDofuken1JutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-06-04-SOTO", NRSetFormat(.NDofuken1KaribaraiKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-06-04", NRSetFormat(.NDofuken1KaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-06-05-SOTO", NRSetFormat(.NDofuken1SonkinKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-06-05", NRSetFormat(.NDofuken1SonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-06-06-SOTO", NRSetFormat(.NDofuken1KimatsuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ' The Dofuken1 test uses the same four plain movement amounts as the Hojin1 test
                ' and leaves the Kampu amounts out.
                If .Dofuken1KishuMinouZei = 0 _
                   AndAlso .Dofuken1JutoTorikuzushiNofu = 0 _
                   AndAlso .Dofuken1KaribaraiKeiriNofu = 0 _
                   AndAlso .Dofuken1SonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-06-06", NRSetFormat(.NDofuken1KimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-06-06", NRSetFormat(.NDofuken1KimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '7（現行法人）
                If Not .IsDofuken2JigyoNendoFromNull Then
                    ' Row 07 carries the second prefectural period, with its date cells suffixed
                    ' -07.
                    ReportText(report, "WR-B050-020-Z-ZG-MY-07", CreateDateStringYmd(.NDofuken2JigyoNendoFrom, "gy"))
                    ReportText(report, "WA-B050-020-Z-ZMM-07", NRSetFormat(CreateDateStringYmd(.NDofuken2JigyoNendoFrom, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-ZDD-07", NRSetFormat(CreateDateStringYmd(.NDofuken2JigyoNendoFrom, "d"), "##", 2, False))
                End If
                If Not .IsDofuken2JigyoNendoToNull Then
                    ReportText(report, "WR-B050-020-Z-IG-MY-07", CreateDateStringYmd(.NDofuken2JigyoNendoTo, "gy"))
                    ReportText(report, "WA-B050-020-Z-IMM-07", NRSetFormat(CreateDateStringYmd(.NDofuken2JigyoNendoTo, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-IDD-07", NRSetFormat(CreateDateStringYmd(.NDofuken2JigyoNendoTo, "d"), "##", 2, False))
                End If

                '現行法人）
                ReportText(report, "WA-B050-020-07-01-SOTO", NRSetFormat(.NDofuken2KishuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ' The amount cells of row 07 repeat the row 06 layout with Dofuken2 fields.
                ' Columns 01, 03, 04, 05 and 06 each have a -SOTO twin.
                ReportText(report, "WA-B050-020-07-01", NRSetFormat(.NDofuken2KishuMinouZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-07-03-SOTO", NRSetFormat(.NDofuken2JutoTorikuzushiNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-07-03", NRSetFormat(.NDofuken2JutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-07-04-SOTO", NRSetFormat(.NDofuken2KaribaraiKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-07-04", NRSetFormat(.NDofuken2KaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-07-05-SOTO", NRSetFormat(.NDofuken2SonkinKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-07-05", NRSetFormat(.NDofuken2SonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-07-06-SOTO", NRSetFormat(.NDofuken2KimatsuMinouZeiKampu, "#,###,###,###,###", 19, True))
                If .Dofuken2KishuMinouZei = 0 _
                   AndAlso .Dofuken2JutoTorikuzushiNofu = 0 _
                   AndAlso .Dofuken2KaribaraiKeiriNofu = 0 _
                   AndAlso .Dofuken2SonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-07-06", NRSetFormat(.NDofuken2KimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-07-06", NRSetFormat(.NDofuken2KimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '9（中間申告分）
                ReportText(report, "WA-B050-020-09-02", NRSetFormat(.NDofukenChukanToukiHasseiZei, "#,###,###,###,###", 19, True))
                ' Row 09 is the prefectural interim row. Unlike row 03, its test leaves out the
                ' closing amount itself. As the row 03 comment notes, that changes nothing in the
                ' printed result.
                ReportText(report, "WA-B050-020-09-03", NRSetFormat(.NDofukenChukanJutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-09-04", NRSetFormat(.NDofukenChukanKaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-09-05", NRSetFormat(.NDofukenChukanSonkinKeiriNofu, "#,###,###,###,###", 19, True))
                '納付すべき税額がない場合は「0」と表示するように修正　H26.01.31 依頼番号070
                If .DofukenChukanToukiHasseiZei = 0 _
                   AndAlso .DofukenChukanJutoTorikuzushiNofu = 0 _
                   AndAlso .DofukenChukanKaribaraiKeiriNofu = 0 _
                   AndAlso .DofukenChukanSonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-09-06", NRSetFormat(.NDofukenChukanKimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-09-06", NRSetFormat(.NDofukenChukanKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '   10（確定申告）
                ReportText(report, "WA-B050-020-10-02-KANPU", NRSetFormat(.NDofukenKakuteiToukiHasseiKampuZei, "#,###,###,###,###", 19, True))
                ' On paper, the refund (KANPU) and payment (NOUFU) accruals stay in separate
                ' cells. The e-filing block below sums them into the single DEN-B050-020-10-02
                ' cell.
                ReportText(report, "WA-B050-020-10-02-NOUFU", NRSetFormat(.NDofukenKakuteiToukiHasseiNoufuZei, "#,###,###,###,###", 19, True))
                ' The refund closing cell is written before the payment closing cell. It uses the
                ' all-# pattern with no test at all.
                ReportText(report, "WA-B050-020-10-06-KANPU", NRSetFormat(.NDofukenKakuteiKimatsuMinouKampuZei, "#,###,###,###,###", 19, True))
                ' Only the payment closing cell (NOUFU) gets the forced 0, and the test depends on
                ' the payment accrual alone. The refund closing cell (KANPU) above always uses the
                ' pattern without a forced digit.
                If .DofukenKakuteiToukiHasseiNoufuZei <> 0 Then
                    ' For example, DofukenKakuteiToukiHasseiNoufuZei at 12,000 with a payment
                    ' closing amount of 0 prints 0 in the NOUFU cell. The KANPU accrual has no
                    ' effect on this choice.
                    ReportText(report, "WA-B050-020-10-06-NOUFU", NRSetFormat(.NDofukenKakuteiKimatsuMinouNoufuZei, "#,###,###,###,##0", 19, True))
                Else
                    ReportText(report, "WA-B050-020-10-06-NOUFU", NRSetFormat(.NDofukenKakuteiKimatsuMinouNoufuZei, "#,###,###,###,###", 19, True))
                End If

                '   11（合計）
                ReportText(report, "WA-B050-020-11-01", NRSetFormat(.NDofukenTotalKishuMinouZei, "#,###,###,###,###", 19, True))
                ' Row 11 holds the prefectural totals, with columns 01 to 05 and a closing cell
                ' 06. There are no dates and no -SOTO cells.
                ReportText(report, "WA-B050-020-11-02", NRSetFormat(.NDofukenTotalToukiHasseiZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-11-03", NRSetFormat(.NDofukenTotalJutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-11-04", NRSetFormat(.NDofukenTotalKaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-11-05", NRSetFormat(.NDofukenTotalSonkinKeiriNofu, "#,###,###,###,###", 19, True))
                If .DofukenTotalKishuMinouZei = 0 _
                   AndAlso .DofukenTotalToukiHasseiZei = 0 _
                   AndAlso .DofukenTotalJutoTorikuzushiNofu = 0 _
                   AndAlso .DofukenTotalSonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-11-06", NRSetFormat(.NDofukenTotalKimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-11-06", NRSetFormat(.NDofukenTotalKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '   12（市町村1）
                If Not .IsShichoson1JigyoNendoFromNull Then
                    ' Row 12 starts the municipal block. Its date cells use the suffix -12, and
                    ' its amounts use the same -SOTO pairing as rows 01 and 06.
                    ReportText(report, "WR-B050-020-Z-ZG-MY-12", CreateDateStringYmd(.NShichoson1JigyoNendoFrom, "gy"))
                    ReportText(report, "WA-B050-020-Z-ZMM-12", NRSetFormat(CreateDateStringYmd(.NShichoson1JigyoNendoFrom, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-ZDD-12", NRSetFormat(CreateDateStringYmd(.NShichoson1JigyoNendoFrom, "d"), "##", 2, False))
                End If
                If Not .IsShichoson1JigyoNendoToNull Then
                    ReportText(report, "WR-B050-020-Z-IG-MY-12", CreateDateStringYmd(.NShichoson1JigyoNendoTo, "gy"))
                    ReportText(report, "WA-B050-020-Z-IMM-12", NRSetFormat(CreateDateStringYmd(.NShichoson1JigyoNendoTo, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-IDD-12", NRSetFormat(CreateDateStringYmd(.NShichoson1JigyoNendoTo, "d"), "##", 2, False))
                End If

                '1閉鎖機関）
                ReportText(report, "WA-B050-020-12-01-SOTO", NRSetFormat(.NShichoson1KishuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-12-01", NRSetFormat(.NShichoson1KishuMinouZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-12-03-SOTO", NRSetFormat(.NShichoson1JutoTorikuzushiNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-12-03", NRSetFormat(.NShichoson1JutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-12-04-SOTO", NRSetFormat(.NShichoson1KaribaraiKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-12-04", NRSetFormat(.NShichoson1KaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-12-05-SOTO", NRSetFormat(.NShichoson1SonkinKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-12-05", NRSetFormat(.NShichoson1SonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-12-06-SOTO", NRSetFormat(.NShichoson1KimatsuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ' The municipal period 1 closing cell follows the same four-amount rule as the
                ' national and prefectural period rows.
                If .Shichoson1KishuMinouZei = 0 _
                   AndAlso .Shichoson1JutoTorikuzushiNofu = 0 _
                   AndAlso .Shichoson1KaribaraiKeiriNofu = 0 _
                   AndAlso .Shichoson1SonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-12-06", NRSetFormat(.NShichoson1KimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-12-06", NRSetFormat(.NShichoson1KimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '   13（市町村2）
                If Not .IsShichoson2JigyoNendoFromNull Then
                    ' Row 13 carries the second municipal period, with its date cells suffixed
                    ' -13.
                    ReportText(report, "WR-B050-020-Z-ZG-MY-13", CreateDateStringYmd(.NShichoson2JigyoNendoFrom, "gy"))
                    ReportText(report, "WA-B050-020-Z-ZMM-13", NRSetFormat(CreateDateStringYmd(.NShichoson2JigyoNendoFrom, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-ZDD-13", NRSetFormat(CreateDateStringYmd(.NShichoson2JigyoNendoFrom, "d"), "##", 2, False))
                End If
                If Not .IsShichoson2JigyoNendoToNull Then
                    ReportText(report, "WR-B050-020-Z-IG-MY-13", CreateDateStringYmd(.NShichoson2JigyoNendoTo, "gy"))
                    ReportText(report, "WA-B050-020-Z-IMM-13", NRSetFormat(CreateDateStringYmd(.NShichoson2JigyoNendoTo, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-IDD-13", NRSetFormat(CreateDateStringYmd(.NShichoson2JigyoNendoTo, "d"), "##", 2, False))
                End If

                '現行法人））
                ReportText(report, "WA-B050-020-13-01-SOTO", NRSetFormat(.NShichoson2KishuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-13-01", NRSetFormat(.NShichoson2KishuMinouZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-13-03-SOTO", NRSetFormat(.NShichoson2JutoTorikuzushiNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-13-03", NRSetFormat(.NShichoson2JutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-13-04-SOTO", NRSetFormat(.NShichoson2KaribaraiKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-13-04", NRSetFormat(.NShichoson2KaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-13-05-SOTO", NRSetFormat(.NShichoson2SonkinKeiriNofuKampu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-13-05", NRSetFormat(.NShichoson2SonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-13-06-SOTO", NRSetFormat(.NShichoson2KimatsuMinouZeiKampu, "#,###,###,###,###", 19, True))
                ' As in every period row, the Shichoson2 Kampu amounts are printed in the -SOTO
                ' cells above but do not take part in this test.
                If .Shichoson2KishuMinouZei = 0 _
                   AndAlso .Shichoson2JutoTorikuzushiNofu = 0 _
                   AndAlso .Shichoson2KaribaraiKeiriNofu = 0 _
                   AndAlso .Shichoson2SonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-13-06", NRSetFormat(.NShichoson2KimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-13-06", NRSetFormat(.NShichoson2KimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '  14（中間申告分）
                ReportText(report, "WA-B050-020-14-02", NRSetFormat(.NShichosonChukanToukiHasseiZei, "#,###,###,###,###", 19, True))
                ' Row 14 is the municipal interim row. Like rows 03 and 09, it starts at column 02
                ' and has no -SOTO cells.
                ReportText(report, "WA-B050-020-14-03", NRSetFormat(.NShichosonChukanJutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-14-04", NRSetFormat(.NShichosonChukanKaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-14-05", NRSetFormat(.NShichosonChukanSonkinKeiriNofu, "#,###,###,###,###", 19, True))
                '納付すべき税額がない場合は「0」と表示するように修正　H26.01.31 依頼番号070
                If .ShichosonChukanToukiHasseiZei = 0 _
                   AndAlso .ShichosonChukanJutoTorikuzushiNofu = 0 _
                   AndAlso .ShichosonChukanKaribaraiKeiriNofu = 0 _
                   AndAlso .ShichosonChukanSonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-14-06", NRSetFormat(.NShichosonChukanKimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-14-06", NRSetFormat(.NShichosonChukanKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                ' 15（確定申告）
                ReportText(report, "WA-B050-020-15-02-KANPU", NRSetFormat(.NShichosonKakuteiToukiHasseiKampuZei, "#,###,###,###,###", 19, True))
                ' Row 15 mirrors row 10. The refund and payment accruals are in separate KANPU and
                ' NOUFU cells, and the refund closing cell is always written with the all-#
                ' pattern.
                ReportText(report, "WA-B050-020-15-02-NOUFU", NRSetFormat(.NShichosonKakuteiToukiHasseiNoufuZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-15-06-KANPU", NRSetFormat(.NShichosonKakuteiKimatsuMinouKampuZei, "#,###,###,###,###", 19, True))
                ' As in the prefectural final-return row, only the NOUFU closing cell can show a
                ' forced 0, and only when ShichosonKakuteiToukiHasseiNoufuZei is nonzero.
                If .ShichosonKakuteiToukiHasseiNoufuZei <> 0 Then
                    ReportText(report, "WA-B050-020-15-06-NOUFU", NRSetFormat(.NShichosonKakuteiKimatsuMinouNoufuZei, "#,###,###,###,##0", 19, True))
                Else
                    ReportText(report, "WA-B050-020-15-06-NOUFU", NRSetFormat(.NShichosonKakuteiKimatsuMinouNoufuZei, "#,###,###,###,###", 19, True))
                End If

                '16（合計）
                ReportText(report, "WA-B050-020-16-01", NRSetFormat(.NShichosonTotalKishuMinouZei, "#,###,###,###,###", 19, True))
                ' Row 16 holds the municipal totals. Like row 11, it has no dates and no -SOTO
                ' cells.
                ReportText(report, "WA-B050-020-16-02", NRSetFormat(.NShichosonTotalToukiHasseiZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-16-03", NRSetFormat(.NShichosonTotalJutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-16-04", NRSetFormat(.NShichosonTotalKaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-16-05", NRSetFormat(.NShichosonTotalSonkinKeiriNofu, "#,###,###,###,###", 19, True))
                If .ShichosonTotalKishuMinouZei = 0 _
                   AndAlso .ShichosonTotalToukiHasseiZei = 0 _
                   AndAlso .ShichosonTotalJutoTorikuzushiNofu = 0 _
                   AndAlso .ShichosonTotalSonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-16-06", NRSetFormat(.NShichosonTotalKimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-16-06", NRSetFormat(.NShichosonTotalKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '17（事業税1）
                If Not .IsJigyo1JigyoNendoFromNull Then
                    ' Row 17 starts the enterprise tax rows. They have dates but no -SOTO cells,
                    ' since the enterprise fields carry no Kampu amounts.
                    ReportText(report, "WR-B050-020-Z-ZG-MY-17", CreateDateStringYmd(.NJigyo1JigyoNendoFrom, "gy"))
                    ReportText(report, "WA-B050-020-Z-ZMM-17", NRSetFormat(CreateDateStringYmd(.NJigyo1JigyoNendoFrom, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-ZDD-17", NRSetFormat(CreateDateStringYmd(.NJigyo1JigyoNendoFrom, "d"), "##", 2, False))
                End If
                If Not .IsJigyo1JigyoNendoToNull Then
                    ReportText(report, "WR-B050-020-Z-IG-MY-17", CreateDateStringYmd(.NJigyo1JigyoNendoTo, "gy"))
                    ReportText(report, "WA-B050-020-Z-IMM-17", NRSetFormat(CreateDateStringYmd(.NJigyo1JigyoNendoTo, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-IDD-17", NRSetFormat(CreateDateStringYmd(.NJigyo1JigyoNendoTo, "d"), "##", 2, False))
                End If

                '17（事業）
                ReportText(report, "WA-B050-020-17-01", NRSetFormat(.NJigyo1KishuMinouZei, "#,###,###,###,###", 19, True))
                ' Rows 17 and 18 write column 02, the accrual, which the national, prefectural and
                ' municipal period rows leave out.
                ReportText(report, "WA-B050-020-17-02", NRSetFormat(.NJigyo1ToukiHasseiZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-17-03", NRSetFormat(.NJigyo1JutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-17-04", NRSetFormat(.NJigyo1KaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-17-05", NRSetFormat(.NJigyo1SonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ' The row 17 test uses the four amounts Kishu, Juto, Karibarai and Sonkin.
                ' Jigyo1ToukiHasseiZei, printed in column 02 above, is not among them.
                If .Jigyo1KishuMinouZei = 0 _
                   AndAlso .Jigyo1JutoTorikuzushiNofu = 0 _
                   AndAlso .Jigyo1KaribaraiKeiriNofu = 0 _
                   AndAlso .Jigyo1SonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-17-06", NRSetFormat(.NJigyo1KimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-17-06", NRSetFormat(.NJigyo1KimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '18（事業2）
                If Not .IsJigyo2JigyoNendoFromNull Then
                    ' Row 18 takes the second enterprise period, with its date cells suffixed -18.
                    ReportText(report, "WR-B050-020-Z-ZG-MY-18", CreateDateStringYmd(.NJigyo2JigyoNendoFrom, "gy"))
                    ReportText(report, "WA-B050-020-Z-ZMM-18", NRSetFormat(CreateDateStringYmd(.NJigyo2JigyoNendoFrom, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-ZDD-18", NRSetFormat(CreateDateStringYmd(.NJigyo2JigyoNendoFrom, "d"), "##", 2, False))
                End If
                If Not .IsJigyo2JigyoNendoToNull Then
                    ReportText(report, "WR-B050-020-Z-IG-MY-18", CreateDateStringYmd(.NJigyo2JigyoNendoTo, "gy"))
                    ReportText(report, "WA-B050-020-Z-IMM-18", NRSetFormat(CreateDateStringYmd(.NJigyo2JigyoNendoTo, "m"), "##", 2, False))
                    ReportText(report, "WA-B050-020-Z-IDD-18", NRSetFormat(CreateDateStringYmd(.NJigyo2JigyoNendoTo, "d"), "##", 2, False))
                End If
                ReportText(report, "WA-B050-020-18-01", NRSetFormat(.NJigyo2KishuMinouZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-18-02", NRSetFormat(.NJigyo2ToukiHasseiZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-18-03", NRSetFormat(.NJigyo2JutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-18-04", NRSetFormat(.NJigyo2KaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-18-05", NRSetFormat(.NJigyo2SonkinKeiriNofu, "#,###,###,###,###", 19, True))
                ' This test includes Jigyo2ToukiHasseiZei as well as the four amounts used for
                ' period 1 of the enterprise tax.
                If .Jigyo2KishuMinouZei = 0 _
                   AndAlso .Jigyo2ToukiHasseiZei = 0 _
                   AndAlso .Jigyo2JutoTorikuzushiNofu = 0 _
                   AndAlso .Jigyo2KaribaraiKeiriNofu = 0 _
                   AndAlso .Jigyo2SonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-18-06", NRSetFormat(.NJigyo2KimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-18-06", NRSetFormat(.NJigyo2KimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '19（中間）
                ReportText(report, "WA-B050-020-19-02", NRSetFormat(.NJigyoChukanToukiHasseiZei, "#,###,###,###,###", 19, True))
                ' Row 19 is the enterprise interim row. Like the other interim rows, it starts at
                ' column 02.
                ReportText(report, "WA-B050-020-19-03", NRSetFormat(.NJigyoChukanJutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-19-04", NRSetFormat(.NJigyoChukanKaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-19-05", NRSetFormat(.NJigyoChukanSonkinKeiriNofu, "#,###,###,###,###", 19, True))
                '納付すべき税額がない場合は「0」と表示するように修正　H26.01.31 依頼番号070
                If .JigyoChukanToukiHasseiZei = 0 _
                   AndAlso .JigyoChukanJutoTorikuzushiNofu = 0 _
                   AndAlso .JigyoChukanKaribaraiKeiriNofu = 0 _
                   AndAlso .JigyoChukanSonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-19-06", NRSetFormat(.NJigyoChukanKimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-19-06", NRSetFormat(.NJigyoChukanKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '20（合計）
                ReportText(report, "WA-B050-020-20-01", NRSetFormat(.NJigyoTotalKishuMinouZei, "#,###,###,###,###", 19, True))
                ' Row 20 holds the enterprise totals for columns 01 to 05 and the closing column
                ' 06.
                ReportText(report, "WA-B050-020-20-02", NRSetFormat(.NJigyoTotalToukiHasseiZei, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-20-03", NRSetFormat(.NJigyoTotalJutoTorikuzushiNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-20-04", NRSetFormat(.NJigyoTotalKaribaraiKeiriNofu, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-20-05", NRSetFormat(.NJigyoTotalSonkinKeiriNofu, "#,###,###,###,###", 19, True))
                If .JigyoTotalKishuMinouZei = 0 _
                   AndAlso .JigyoTotalToukiHasseiZei = 0 _
                   AndAlso .JigyoTotalJutoTorikuzushiNofu = 0 _
                   AndAlso .JigyoTotalSonkinKeiriNofu = 0 Then
                    ReportText(report, "WA-B050-020-20-06", NRSetFormat(.NJigyoTotalKimatsuMinouZei, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-20-06", NRSetFormat(.NJigyoTotalKimatsuMinouZei, "#,###,###,###,##0", 19, True))
                End If

                '21（その他納付税額　再計算分を含む）
                ReportText(report, "WA-B050-020-21-01", NRSetFormat(.NOtherSannyuRishiKishuGaku, "#,###,###,###,###", 19, True))
                ' Rows 21 to 30 share one shape: no dates, no -SOTO cells, columns 01 to 05, then
                ' a closing cell 06 whose pattern depends only on that row's own inputs.
                ReportText(report, "WA-B050-020-21-02", NRSetFormat(.NOtherSannyuRishiToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-21-03", NRSetFormat(.NOtherSannyuRishiJutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-21-04", NRSetFormat(.NOtherSannyuRishiKaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-21-05", NRSetFormat(.NOtherSannyuRishiSonkinGaku, "#,###,###,###,###", 19, True))
                ' The other-tax rows test all five input columns, 01 to 05, before forcing the 0
                ' in column 06.
                If .OtherSannyuRishiKishuGaku = 0 _
                   AndAlso .OtherSannyuRishiToukiGaku = 0 _
                   AndAlso .OtherSannyuRishiJutoGaku = 0 _
                   AndAlso .OtherSannyuRishiKaribaraiGaku = 0 _
                   AndAlso .OtherSannyuRishiSonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-21-06", NRSetFormat(.NOtherSannyuRishiKimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-21-06", NRSetFormat(.NOtherSannyuRishiKimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '22（その他納付税額　本税）
                ReportText(report, "WA-B050-020-22-01", NRSetFormat(.NOtherSannyuEntaiKishuGaku, "#,###,###,###,###", 19, True))
                ' Row 22 reads the OtherSannyuEntai fields in the same column order as row 21.
                ReportText(report, "WA-B050-020-22-02", NRSetFormat(.NOtherSannyuEntaiToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-22-03", NRSetFormat(.NOtherSannyuEntaiJutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-22-04", NRSetFormat(.NOtherSannyuEntaiKaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-22-05", NRSetFormat(.NOtherSannyuEntaiSonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherSannyuEntaiKishuGaku = 0 _
                   AndAlso .OtherSannyuEntaiToukiGaku = 0 _
                   AndAlso .OtherSannyuEntaiJutoGaku = 0 _
                   AndAlso .OtherSannyuEntaiKaribaraiGaku = 0 _
                   AndAlso .OtherSannyuEntaiSonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-22-06", NRSetFormat(.NOtherSannyuEntaiKimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-22-06", NRSetFormat(.NOtherSannyuEntaiKimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '23（その他納付税額　その他の項目１）
                ReportText(report, "WA-B050-020-ZEIMOKU-23", .OtherSannyuZeimoku1Name)
                ' The name cells of the free-form rows, here and for rows 24, 29, 30, 33 and 39,
                ' receive the raw row text without going through NRSetFormat.
                ReportText(report, "WA-B050-020-23-01", NRSetFormat(.NOtherSannyuZeimoku1KishuGaku, "#,###,###,###,###", 19, True))
                ' The amount cells of row 23 are written whether or not OtherSannyuZeimoku1Name
                ' holds any text.
                ReportText(report, "WA-B050-020-23-02", NRSetFormat(.NOtherSannyuZeimoku1ToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-23-03", NRSetFormat(.NOtherSannyuZeimoku1JutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-23-04", NRSetFormat(.NOtherSannyuZeimoku1KaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-23-05", NRSetFormat(.NOtherSannyuZeimoku1SonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherSannyuZeimoku1KishuGaku = 0 _
                   AndAlso .OtherSannyuZeimoku1ToukiGaku = 0 _
                   AndAlso .OtherSannyuZeimoku1JutoGaku = 0 _
                   AndAlso .OtherSannyuZeimoku1KaribaraiGaku = 0 _
                   AndAlso .OtherSannyuZeimoku1SonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-23-06", NRSetFormat(.NOtherSannyuZeimoku1KimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-23-06", NRSetFormat(.NOtherSannyuZeimoku1KimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '24（その他納付税額　その他の項目２）
                ReportText(report, "WA-B050-020-ZEIMOKU-24", .OtherSannyuZeimoku2Name)
                ' Row 24 repeats row 23 with the Zeimoku2 fields and its own name cell.
                ReportText(report, "WA-B050-020-24-01", NRSetFormat(.NOtherSannyuZeimoku2KishuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-24-02", NRSetFormat(.NOtherSannyuZeimoku2ToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-24-03", NRSetFormat(.NOtherSannyuZeimoku2JutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-24-04", NRSetFormat(.NOtherSannyuZeimoku2KaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-24-05", NRSetFormat(.NOtherSannyuZeimoku2SonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherSannyuZeimoku2KishuGaku = 0 _
                   AndAlso .OtherSannyuZeimoku2ToukiGaku = 0 _
                   AndAlso .OtherSannyuZeimoku2JutoGaku = 0 _
                   AndAlso .OtherSannyuZeimoku2KaribaraiGaku = 0 _
                   AndAlso .OtherSannyuZeimoku2SonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-24-06", NRSetFormat(.NOtherSannyuZeimoku2KimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-24-06", NRSetFormat(.NOtherSannyuZeimoku2KimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '25（その他還付税額　加算額）
                ReportText(report, "WA-B050-020-25-01", NRSetFormat(.NOtherFusannyuKasanKishuGaku, "#,###,###,###,###", 19, True))
                ' Rows 25 to 30 read the OtherFusannyu fields. They keep the same column order as
                ' rows 21 to 24: Kishu, Touki, Juto, Karibarai, Sonkin, then Kimatsu.
                ReportText(report, "WA-B050-020-25-02", NRSetFormat(.NOtherFusannyuKasanToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-25-03", NRSetFormat(.NOtherFusannyuKasanJutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-25-04", NRSetFormat(.NOtherFusannyuKasanKaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-25-05", NRSetFormat(.NOtherFusannyuKasanSonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherFusannyuKasanKishuGaku = 0 _
                   AndAlso .OtherFusannyuKasanToukiGaku = 0 _
                   AndAlso .OtherFusannyuKasanJutoGaku = 0 _
                   AndAlso .OtherFusannyuKasanKaribaraiGaku = 0 _
                   AndAlso .OtherFusannyuKasanSonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-25-06", NRSetFormat(.NOtherFusannyuKasanKimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-25-06", NRSetFormat(.NOtherFusannyuKasanKimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '26（その他還付税額　加算金）
                ReportText(report, "WA-B050-020-26-01", NRSetFormat(.NOtherFusannyuEntaiZeiKishuGaku, "#,###,###,###,###", 19, True))
                ' Row 26 reads the EntaiZei fields, and row 27 below reads the EntaiKin fields.
                ' The two sets differ only in that part of the name, so the right set has to be
                ' picked for each row.
                ReportText(report, "WA-B050-020-26-02", NRSetFormat(.NOtherFusannyuEntaiZeiToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-26-03", NRSetFormat(.NOtherFusannyuEntaiZeiJutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-26-04", NRSetFormat(.NOtherFusannyuEntaiZeiKaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-26-05", NRSetFormat(.NOtherFusannyuEntaiZeiSonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherFusannyuEntaiZeiKishuGaku = 0 _
                   AndAlso .OtherFusannyuEntaiZeiToukiGaku = 0 _
                   AndAlso .OtherFusannyuEntaiZeiJutoGaku = 0 _
                   AndAlso .OtherFusannyuEntaiZeiKaribaraiGaku = 0 _
                   AndAlso .OtherFusannyuEntaiZeiSonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-26-06", NRSetFormat(.NOtherFusannyuEntaiZeiKimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-26-06", NRSetFormat(.NOtherFusannyuEntaiZeiKimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '27（その他還付税額　加算金の本税額）
                ReportText(report, "WA-B050-020-27-01", NRSetFormat(.NOtherFusannyuEntaiKinKishuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-27-02", NRSetFormat(.NOtherFusannyuEntaiKinToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-27-03", NRSetFormat(.NOtherFusannyuEntaiKinJutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-27-04", NRSetFormat(.NOtherFusannyuEntaiKinKaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-27-05", NRSetFormat(.NOtherFusannyuEntaiKinSonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherFusannyuEntaiKinKishuGaku = 0 _
                   AndAlso .OtherFusannyuEntaiKinToukiGaku = 0 _
                   AndAlso .OtherFusannyuEntaiKinJutoGaku = 0 _
                   AndAlso .OtherFusannyuEntaiKinKaribaraiGaku = 0 _
                   AndAlso .OtherFusannyuEntaiKinSonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-27-06", NRSetFormat(.NOtherFusannyuEntaiKinKimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-27-06", NRSetFormat(.NOtherFusannyuEntaiKinKimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '28（その他還付税額　過大納付額）
                ReportText(report, "WA-B050-020-28-01", NRSetFormat(.NOtherFusannyuKataiZeiKishuGaku, "#,###,###,###,###", 19, True))
                ' Row 28 reads the KataiZei fields, with the same five-input test deciding column
                ' 06.
                ReportText(report, "WA-B050-020-28-02", NRSetFormat(.NOtherFusannyuKataiZeiToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-28-03", NRSetFormat(.NOtherFusannyuKataiZeiJutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-28-04", NRSetFormat(.NOtherFusannyuKataiZeiKaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-28-05", NRSetFormat(.NOtherFusannyuKataiZeiSonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherFusannyuKataiZeiKishuGaku = 0 _
                   AndAlso .OtherFusannyuKataiZeiToukiGaku = 0 _
                   AndAlso .OtherFusannyuKataiZeiJutoGaku = 0 _
                   AndAlso .OtherFusannyuKataiZeiKaribaraiGaku = 0 _
                   AndAlso .OtherFusannyuKataiZeiSonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-28-06", NRSetFormat(.NOtherFusannyuKataiZeiKimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-28-06", NRSetFormat(.NOtherFusannyuKataiZeiKimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '29（その他還付税額　その他の項目（納付の額）１）
                ReportText(report, "WA-B050-020-ZEIMOKU-29", .OtherFusannyuZeimoku1Name)
                ' The name in row 29 comes from OtherFusannyuZeimoku1Name, while its amounts use
                ' the Zeimoku1Zei fields.
                ReportText(report, "WA-B050-020-29-01", NRSetFormat(.NOtherFusannyuZeimoku1ZeiKishuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-29-02", NRSetFormat(.NOtherFusannyuZeimoku1ZeiToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-29-03", NRSetFormat(.NOtherFusannyuZeimoku1ZeiJutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-29-04", NRSetFormat(.NOtherFusannyuZeimoku1ZeiKaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-29-05", NRSetFormat(.NOtherFusannyuZeimoku1ZeiSonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherFusannyuZeimoku1ZeiKishuGaku = 0 _
                   AndAlso .OtherFusannyuZeimoku1ZeiToukiGaku = 0 _
                   AndAlso .OtherFusannyuZeimoku1ZeiJutoGaku = 0 _
                   AndAlso .OtherFusannyuZeimoku1ZeiKaribaraiGaku = 0 _
                   AndAlso .OtherFusannyuZeimoku1ZeiSonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-29-06", NRSetFormat(.NOtherFusannyuZeimoku1ZeiKimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-29-06", NRSetFormat(.NOtherFusannyuZeimoku1ZeiKimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '30（その他還付税額　その他の項目（納付の額）２）
                ReportText(report, "WA-B050-020-ZEIMOKU-30", .OtherFusannyuZeimoku2Name)
                ' Row 30 pairs OtherFusannyuZeimoku2Name with the Zeimoku2Zei amounts in the same
                ' way as row 29.
                ReportText(report, "WA-B050-020-30-01", NRSetFormat(.NOtherFusannyuZeimoku2ZeiKishuGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-30-02", NRSetFormat(.NOtherFusannyuZeimoku2ZeiToukiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-30-03", NRSetFormat(.NOtherFusannyuZeimoku2ZeiJutoGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-30-04", NRSetFormat(.NOtherFusannyuZeimoku2ZeiKaribaraiGaku, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B050-020-30-05", NRSetFormat(.NOtherFusannyuZeimoku2ZeiSonkinGaku, "#,###,###,###,###", 19, True))
                If .OtherFusannyuZeimoku2ZeiKishuGaku = 0 _
                   AndAlso .OtherFusannyuZeimoku2ZeiToukiGaku = 0 _
                   AndAlso .OtherFusannyuZeimoku2ZeiJutoGaku = 0 _
                   AndAlso .OtherFusannyuZeimoku2ZeiKaribaraiGaku = 0 _
                   AndAlso .OtherFusannyuZeimoku2ZeiSonkinGaku = 0 Then
                    ReportText(report, "WA-B050-020-30-06", NRSetFormat(.NOtherFusannyuZeimoku2ZeiKimatsuGaku, "#,###,###,###,###", 19, True))
                Else
                    ReportText(report, "WA-B050-020-30-06", NRSetFormat(.NOtherFusannyuZeimoku2ZeiKimatsuGaku, "#,###,###,###,##0", 19, True))
                End If

                '31（既に納付した中間納付額及び修正申告納付額）　　1/3が表示されないことがあるので修正　H25.11.07
                ReportText(report, "WA-B050-020-31", NRSetFormat(.NKishuNozeiJutoKin, "#,###,###,###,###", 19, True))

                '32(05-03-対象額（2）計 + はこちらと同じ値を持ってくる)
                ReportText(report, "WA-B050-020-32", NRSetFormat(.NKuriireNozeiJutoKin, "#,###,###,###,###", 19, True))

                '33（その他の納付税額　合計額　－　既に納めた額　その他　その他科目）
                ReportText(report, "WA-B050-020-KOMOKU-33", .KuriireKamokuName)
                ' Cell 33 pairs the free-text KuriireKamokuName with a single amount. There is no
                ' closing cell and no zero test for it.
                ReportText(report, "WA-B050-020-33", NRSetFormat(.NKuriireKamokuKin, "#,###,###,###,###", 19, True))

                '34（その他の納付税額　合計額　－　既に納めた額　その他　合計）
                ReportText(report, "WA-B050-020-34", NRSetFormat(.NKuriireTotal, "#,###,###,###,###", 19, True))

                '35（みなし配当　法人税額に係る源泉徴収税額）
                ReportText(report, "WA-B050-020-35", NRSetFormat(.NTorikuzushiHojinZei, "#,###,###,###,###", 19, True))

                '36（みなし配当　事業税）（航空機燃料税のみ）
                ReportText(report, "WA-B050-020-36", NRSetFormat(.NTorikuzushiJigyoZei, "#,###,###,###,###", 19, True))

                '37（みなし配当　その他　損金算入）（航空機燃料税のみ）
                ReportText(report, "WA-B050-020-37", NRSetFormat(.NTorikuzushiOtherSonkinSannyu, "#,###,###,###,###", 19, True))

                '38（みなし配当　その他　損金不算入）（航空機燃料税のみ）
                ReportText(report, "WA-B050-020-38", NRSetFormat(.NTorikuzushiOtherSonkinFusannyu, "#,###,###,###,###", 19, True))

                '39（その他科目）（航空機燃料税のみ）
                ReportText(report, "WA-B050-020-KOMOKU-39", .TorikuzushiOtherKamoku)
                ' Cell 39 pairs TorikuzushiOtherKamoku with TorikuzushiOtherKin in the same way
                ' that cell 33 pairs its name and amount.
                ReportText(report, "WA-B050-020-39", NRSetFormat(.NTorikuzushiOtherKin, "#,###,###,###,###", 19, True))

                '40（軽油引取税） （航空機燃料税のみ）
                ReportText(report, "WA-B050-020-40", NRSetFormat(.NTorikuzushiOtherKaribarai, "#,###,###,###,###", 19, True))

                '41（合計額 みなし配当）
                ReportText(report, "WA-B050-020-41", NRSetFormat(.NTorikuzushiTotal, "#,###,###,###,###", 19, True))

                '42（差引 納付（還付）する税金の額）
                If .KishuNozeiJutoKin = 0 AndAlso .KuriireTotal = 0 AndAlso .TorikuzushiTotal = 0 Then
                    ' Cell 42 shows 0 once any of cells 31, 34 or 41 is nonzero. For example,
                    ' KishuNozeiJutoKin at 200,000 with a net amount of 0 prints 0. When all three
                    ' are zero, the net value gets no forced digit.
                    ReportText(report, "WA-B050-020-42", NRSetFormat(.NKimatsuNozeiJutoKin, "#,###,###,###,###", 19, True))
                Else
                    ' Cell 42 is the only single-cell line with a zero test. Cells 31 to 41 are
                    ' written with the all-# pattern in every case.
                    ReportText(report, "WA-B050-020-42", NRSetFormat(.NKimatsuNozeiJutoKin, "#,###,###,###,##0", 19, True))
                End If
            End With


            '電子納付等の設定
            If ReportCommonInfo.Instance.Etax Then
                ' The six closing sums and two accrual sums are declared here and filled inside
                ' the With block below. Each one is used only for its own DEN- cell.
                Dim B_01_06_s As Decimal
                Dim B_02_06_s As Decimal
                Dim B_06_06_s As Decimal
                Dim B_07_06_s As Decimal
                Dim B_10_02_s As Decimal
                Dim B_12_06_s As Decimal
                Dim B_13_06_s As Decimal
                Dim B_15_02_s As Decimal

                ' The second With opens the same row 0 as the paper cells. Each DEN- value is
                ' therefore built from exactly the amounts printed above.
                With b05x02.M_HtsB05x02(0)
                    ' Each DEN- cell holds one value where the paper form has a refund cell and a
                    ' plain cell: the two are summed. For example, Hojin1KimatsuMinouZei 40,000
                    ' plus Hojin1KimatsuMinouZeiKampu 10,000 gives 50,000 in DEN-B050-020-01-06.
                    B_01_06_s = .Hojin1KimatsuMinouZei + .Hojin1KimatsuMinouZeiKampu
                    ' This zero test covers both the plain and the Kampu movement amounts, eight
                    ' in all, because the printed sum includes the refund part. The paper cell
                    ' above tests only the four plain amounts.
                    If .Hojin1KishuMinouZeiKampu = 0 _
                    AndAlso .Hojin1KishuMinouZei = 0 _
                    AndAlso .Hojin1JutoTorikuzushiNofuKampu = 0 _
                    AndAlso .Hojin1JutoTorikuzushiNofu = 0 _
                    AndAlso .Hojin1KaribaraiKeiriNofuKampu = 0 _
                    AndAlso .Hojin1KaribaraiKeiriNofu = 0 _
                    AndAlso .Hojin1SonkinKeiriNofuKampu = 0 _
                    AndAlso .Hojin1SonkinKeiriNofu = 0 Then
                        ' For example, with all eight amounts at 0 and B_01_06_s at 0, the cell
                        ' gets no digits. If only Hojin1KishuMinouZeiKampu is 5,000, the same zero
                        ' sum prints as 0.
                        ReportText(report, "DEN-B050-020-01-06", NRSetFormat(B_01_06_s, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(report, "DEN-B050-020-01-06", NRSetFormat(B_01_06_s, "#,###,###,###,##0", 19, True))
                    End If

                    ' Period 2 is built the same way: the plain and Kampu closing amounts are
                    ' added, and the eight movement amounts of period 2 choose the pattern.
                    B_02_06_s = .Hojin2KimatsuMinouZei + .Hojin2KimatsuMinouZeiKampu
                    If .Hojin2KishuMinouZeiKampu = 0 _
                    AndAlso .Hojin2KishuMinouZei = 0 _
                    AndAlso .Hojin2JutoTorikuzushiNofuKampu = 0 _
                    AndAlso .Hojin2JutoTorikuzushiNofu = 0 _
                    AndAlso .Hojin2KaribaraiKeiriNofuKampu = 0 _
                    AndAlso .Hojin2KaribaraiKeiriNofu = 0 _
                    AndAlso .Hojin2SonkinKeiriNofuKampu = 0 _
                    AndAlso .Hojin2SonkinKeiriNofu = 0 Then
                        ReportText(report, "DEN-B050-020-02-06", NRSetFormat(B_02_06_s, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(report, "DEN-B050-020-02-06", NRSetFormat(B_02_06_s, "#,###,###,###,##0", 19, True))
                    End If

                    ' Prefectural rows 06 and 07 get DEN- cells built the same way from the
                    ' Dofuken1 and Dofuken2 fields.
                    B_06_06_s = .Dofuken1KimatsuMinouZei + .Dofuken1KimatsuMinouZeiKampu
                    If .Dofuken1KishuMinouZeiKampu = 0 _
                    AndAlso .Dofuken1KishuMinouZei = 0 _
                    AndAlso .Dofuken1JutoTorikuzushiNofuKampu = 0 _
                    AndAlso .Dofuken1JutoTorikuzushiNofu = 0 _
                    AndAlso .Dofuken1KaribaraiKeiriNofuKampu = 0 _
                    AndAlso .Dofuken1KaribaraiKeiriNofu = 0 _
                    AndAlso .Dofuken1SonkinKeiriNofuKampu = 0 _
                    AndAlso .Dofuken1SonkinKeiriNofu = 0 Then
                        ReportText(report, "DEN-B050-020-06-06", NRSetFormat(B_06_06_s, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(report, "DEN-B050-020-06-06", NRSetFormat(B_06_06_s, "#,###,###,###,##0", 19, True))
                    End If

                    B_07_06_s = .Dofuken2KimatsuMinouZei + .Dofuken2KimatsuMinouZeiKampu
                    If .Dofuken2KishuMinouZeiKampu = 0 _
                    AndAlso .Dofuken2KishuMinouZei = 0 _
                    AndAlso .Dofuken2JutoTorikuzushiNofuKampu = 0 _
                    AndAlso .Dofuken2JutoTorikuzushiNofu = 0 _
                    AndAlso .Dofuken2KaribaraiKeiriNofuKampu = 0 _
                    AndAlso .Dofuken2KaribaraiKeiriNofu = 0 _
                    AndAlso .Dofuken2SonkinKeiriNofuKampu = 0 _
                    AndAlso .Dofuken2SonkinKeiriNofu = 0 Then
                        ReportText(report, "DEN-B050-020-07-06", NRSetFormat(B_07_06_s, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(report, "DEN-B050-020-07-06", NRSetFormat(B_07_06_s, "#,###,###,###,##0", 19, True))
                    End If

                    ' The final-return sums for the prefectural and municipal rows have no zero
                    ' test. A zero sum always uses the pattern without a forced digit.
                    B_10_02_s = .DofukenKakuteiToukiHasseiNoufuZei + .DofukenKakuteiToukiHasseiKampuZei

                    ' For example, a payment accrual of 70,000 and a refund accrual of 20,000
                    ' print 90,000 in DEN-B050-020-10-02. Both at zero leaves the cell without a
                    ' forced digit.
                    ReportText(report, "DEN-B050-020-10-02", NRSetFormat(B_10_02_s, "#,###,###,###,###", 19, True))

                    ' Municipal rows 12 and 13 follow the same sum-and-eight-amount rule as the
                    ' national and prefectural period rows.
                    B_12_06_s = .Shichoson1KimatsuMinouZei + .Shichoson1KimatsuMinouZeiKampu
                    If .Shichoson1KishuMinouZeiKampu = 0 _
                    AndAlso .Shichoson1KishuMinouZei = 0 _
                    AndAlso .Shichoson1JutoTorikuzushiNofuKampu = 0 _
                    AndAlso .Shichoson1JutoTorikuzushiNofu = 0 _
                    AndAlso .Shichoson1KaribaraiKeiriNofuKampu = 0 _
                    AndAlso .Shichoson1KaribaraiKeiriNofu = 0 _
                    AndAlso .Shichoson1SonkinKeiriNofuKampu = 0 _
                    AndAlso .Shichoson1SonkinKeiriNofu = 0 Then
                        ReportText(report, "DEN-B050-020-12-06", NRSetFormat(B_12_06_s, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(report, "DEN-B050-020-12-06", NRSetFormat(B_12_06_s, "#,###,###,###,##0", 19, True))
                    End If

                    B_13_06_s = .Shichoson2KimatsuMinouZei + .Shichoson2KimatsuMinouZeiKampu
                    If .Shichoson2KishuMinouZeiKampu = 0 _
                    AndAlso .Shichoson2KishuMinouZei = 0 _
                    AndAlso .Shichoson2JutoTorikuzushiNofuKampu = 0 _
                    AndAlso .Shichoson2JutoTorikuzushiNofu = 0 _
                    AndAlso .Shichoson2KaribaraiKeiriNofuKampu = 0 _
                    AndAlso .Shichoson2KaribaraiKeiriNofu = 0 _
                    AndAlso .Shichoson2SonkinKeiriNofuKampu = 0 _
                    AndAlso .Shichoson2SonkinKeiriNofu = 0 Then
                        ReportText(report, "DEN-B050-020-13-06", NRSetFormat(B_13_06_s, "#,###,###,###,###", 19, True))
                    Else
                        ReportText(report, "DEN-B050-020-13-06", NRSetFormat(B_13_06_s, "#,###,###,###,##0", 19, True))
                    End If

                    ' The row 15 accrual sum adds the payment and refund parts. The order of the
                    ' operands does not change the Decimal result.
                    B_15_02_s = .ShichosonKakuteiToukiHasseiNoufuZei + .ShichosonKakuteiToukiHasseiKampuZei

                    ' Rows 10 and 15 get no DEN- closing cell, only the accrual sums. Their
                    ' closing amounts appear only in the KANPU and NOUFU objects written earlier.
                    ReportText(report, "DEN-B050-020-15-02", NRSetFormat(B_15_02_s, "#,###,###,###,###", 19, True))
                End With
            End If

            ' This field is written only for e-filing output, after all the amount cells.
            If ReportCommonInfo.Instance.Etax Then
                ' This is written with report.Text directly, so no "-S" object receives it. The
                ' value is a fixed literal, identical for every client and period, and is not
                ' taken from the row or from UserContext.
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If

        End Sub

        ''' <summary>
        ''' Every cell write except DEN-TEKIYONENDO goes through this helper. value is typed as
        ''' Object, so plain strings, date parts and NRSetFormat results all pass to report.Text
        ''' unchanged.
        ''' </summary>
        Private Sub ReportText(report As EngineBase, objname As String, value As Object)
            ' The plain object is written first and its "-S" copy second. If this first Text call
            ' throws, the copy is not written.
            report.Text(objname, value)
            ' Every value is written twice, to objname and to objname with "-S" appended, so the
            ' two objects always carry the same text. A cell written with report.Text directly
            ' gets no "-S" copy.
            report.Text(objname + "-S", value)
        End Sub

    End Class
End Namespace
