' Fills the income tax row (MeisaiID 02) of the payment list table inside the passed DataSet. It
' uses the entity category and filing category from the first basic-info row and the amounts in
' the first B01 row. The method filters the list table's default view to find that row, writes six
' amount columns through the row view and commits them with EndEdit. It then clears the view's
' filter and sort and returns the same DataSet. Callers must supply tables named
' M_HtsNoufuListMeisai, M_HtsBasicInfo and M_HtsB01, each with at least one row.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
''' <summary>
''' 納付税額計算ロジッククラス
''' </summary>
    Partial Public Class HtsNofuzeigakuCalcLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' 納付税額一覧（２行目：所得税額）計算処理
        ''' </summary>
        ''' <param name="ds">納付税額計算対象DataSet</param>
        ''' <returns>更新後DataSet</returns>
        Public Function NofuKojoShotokuCalc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            ' The default view belongs to the table, so the filter set below is seen by any other
            ' code using this view until it is cleared at the end.
            Dim dvHtsNoufuListMeisai As DataView = ds.Tables("M_HtsNoufuListMeisai").DefaultView
            Dim drv02 As DataRowView
            Dim strHojinKbn As String
            Dim strShinkokuKbn As String
            Dim drB01 As DataRow

            '２行目を編集
            dvHtsNoufuListMeisai.RowFilter = "MeisaiID = '02'"
            ' Only the first row matching the filter is edited, and the view must hold at least
            ' one match.
            drv02 = dvHtsNoufuListMeisai(0)

            ' HojinKbn and ShinkokuKbn are read once here and decide which of the four branches
            ' below fills the row.
            strHojinKbn = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("HojinKbn"))
            '申告区分取得
            strShinkokuKbn = NStr(ds.Tables("M_HtsBasicInfo").Rows(0)("ShinkokuKbn"))
            'B01行目を取得
            drB01 = ds.Tables("M_HtsB01").Rows(0)

            ' The branches split on two tests: whether HojinKbn is 0 or 4, or is 1 with either
            ' public-interest flag set, and whether ShinkokuKbn is 1. Any HojinKbn other than 0 or
            ' 4 that misses the first group falls into the later branches, so every combination
            ' reaches exactly one branch. When ShinkokuKbn is 1, both groups get the same result:
            ' ShotokuKojoGaku in Nenzei and YoteichukanNofu, and zero in the other four columns.
            If (strHojinKbn = "0" _
                OrElse strHojinKbn = "4" _
                OrElse (strHojinKbn = "1" _
                    AndAlso (NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = True _
                        OrElse NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = True))) _
                AndAlso strShinkokuKbn <> "1" Then
                '年税額金額編集
                drv02("Nenzei") = NDec(drB01("ShotokuKojoGaku"))
                '予定中間納付額金額編集
                drv02("YoteichukanNofu") = NDec(drB01("ShotokuZeiTotal"))
                '申告納付額（増額）を編集：申告区分が２の場合は０、それ以外は -1 * ShotokuZeiKampuGaku
                If strShinkokuKbn = "2" Then
                    ' Filing category 2 zeroes the increase only in this first group; the third
                    ' branch negates the refund for category 2 as well.
                    drv02("ShinkokuNofuUp") = 0D
                Else
                    ' Refund amounts are stored as negatives. For example, ShotokuZeiKampuGaku
                    ' 12000 gives -12000 here, and SashihikiNofuDown below copies the same -12000.
                    drv02("ShinkokuNofuUp") = NDec(drB01("ShotokuZeiKampuGaku")) * -1
                End If

                '申告納付額（減額）金額編集
                drv02("ShinkokuNofuDown") = 0D
                '差引納付額（増額）を編集: -1 * KampuSeikyuZeiSoto
                If strShinkokuKbn = "2" Then
                    ' With category 2, SashihikiNofuDown below copies the zero already set in
                    ' ShinkokuNofuUp.
                    drv02("SashihikiNofuUp") = 0D
                Else
                    ' For example, KampuSeikyuZeiSoto 5000 gives -5000 here.
                    drv02("SashihikiNofuUp") = NDec(drB01("KampuSeikyuZeiSoto")) * -1
                End If
                '差引納付額（減額）を編集: 申告納付額（増額）と同額
                drv02("SashihikiNofuDown") = NDec(drv02("ShinkokuNofuUp"))

            ElseIf (strHojinKbn = "0" _
                OrElse strHojinKbn = "4" _
                OrElse (strHojinKbn = "1" _
                    AndAlso (NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = True _
                        OrElse NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = True))) _
                AndAlso strShinkokuKbn = "1" Then
                '年税額金額編集
                drv02("Nenzei") = NDec(drB01("ShotokuKojoGaku"))
                '予定中間納付額金額編集
                drv02("YoteichukanNofu") = NDec(drB01("ShotokuKojoGaku"))
                '申告納付額増額金額編集
                drv02("ShinkokuNofuUp") = 0D

                '申告納付額減額金額編集
                drv02("ShinkokuNofuDown") = 0D
                '差引納付額（増額）金額編集
                drv02("SashihikiNofuUp") = 0D

                '差引納付額（減額）金額編集
                drv02("SashihikiNofuDown") = 0D

            ElseIf ((strHojinKbn <> "0" AndAlso strHojinKbn <> "4") _
                OrElse (strHojinKbn = "1" _
                    AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = False _
                    AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = False)) _
                AndAlso strShinkokuKbn <> "1" Then
                '年税額金額編集
                drv02("Nenzei") = NDec(drB01("ShotokuKojoGaku"))
                '予定中間納付額金額編集
                drv02("YoteichukanNofu") = NDec(drB01("ShotokuZeiTotal"))
                '申告納付額増額金額編集
                drv02("ShinkokuNofuUp") = NDec(drB01("ShotokuZeiKampuGaku")) * -1

                '申告納付額減額金額編集
                drv02("ShinkokuNofuDown") = 0D
                '差引納付額（増額）金額編集
                drv02("SashihikiNofuUp") = NDec(drB01("KampuSeikyuZeiSoto")) * -1

                '差引納付額（減額）金額編集
                drv02("SashihikiNofuDown") = NDec(drv02("ShinkokuNofuUp"))

            '申告区分判定
            ElseIf ((strHojinKbn <> "0" AndAlso strHojinKbn <> "4") _
                OrElse (strHojinKbn = "1" _
                    AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinIppanShadanKbn")) = False _
                    AndAlso NBool(ds.Tables("M_HtsBasicInfo").Rows(0)("KoekiHojinKoekiShadanKbn")) = False)) _
                AndAlso strShinkokuKbn = "1" Then
                '年税額金額編集
                drv02("Nenzei") = NDec(drB01("ShotokuKojoGaku"))
                '予定中間納付額金額編集
                drv02("YoteichukanNofu") = NDec(drB01("ShotokuKojoGaku"))
                '申告納付額増額金額編集
                drv02("ShinkokuNofuUp") = 0D

                '申告納付額減額金額編集
                drv02("ShinkokuNofuDown") = 0D
                '差引納付額（増額）金額編集
                drv02("SashihikiNofuUp") = 0D

                '差引納付額（減額）金額編集
                drv02("SashihikiNofuDown") = 0D
            End If

            ' Values assigned through a DataRowView stay as a pending edit, and EndEdit commits
            ' them to the underlying DataRow.
            drv02.EndEdit()

            ' Clearing the filter brings all rows back into the shared default view for later
            ' callers.
            dvHtsNoufuListMeisai.RowFilter = ""
            dvHtsNoufuListMeisai.Sort = ""

            ' The same DataSet instance is returned, changed in place.
            Return ds

        End Function

    End Class
End Namespace
