' Builds the 別表四 output by merging three tables from info.Data into typed datasets and then
' choosing one main editor by two switches: ReportCommonInfo.Instance.Etax and whether the first
' relation row's ShotokuCalcStyleKbn equals "1". On each path, the counts of addition and
' subtraction detail rows are compared with fixed limits. Exceeding a limit sets a flag that is
' passed to the main editor as JiyoKasan or JiyoGensan. When either flag is set, a second editor
' runs after the main one with the same Report and info plus the Kani flag, so both write to the
' same report in that order.
Option Explicit On

Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.Report2025

    ''' <summary>
    ''' 別表四編集クラス
    ''' </summary>
    <ClassVersion("1.7.0")> _
    Public Class HtsB04EditControl : Inherits EditBase
#Region "メンバー定数宣言"
        Private Const ClassName As String = "HtsB04EditControl"                           'クラス名称
        ''' <summary>
        ''' Limit for addition rows on the printed non-simplified path; a count above it sets
        ''' haihuKasan.
        ''' </summary>
        Private Const B04KasanCnt As Integer = 1                                          '加算項目
        ''' <summary>
        ''' Limit for subtraction rows on both non-simplified paths, printed and e-Tax alike.
        ''' </summary>
        Private Const B04GensanCnt As Integer = 1                                         '減算項目
        ''' <summary>
        ''' Limit for addition rows on the e-Tax non-simplified path.
        ''' </summary>
        Private Const B04KasanDenCnt As Integer = 1                                       '加算電子
        ''' <summary>
        ''' Limits for the simplified paths: 5 rows for printed output here and in the next
        ''' constant, 4 rows for the two e-Tax constants that follow.
        ''' </summary>
        Private Const B04KaniKasanCnt As Integer = 5                                      '加算項目
        Private Const B04KaniGensanCnt As Integer = 5                                     '減算項目
        Private Const B04KaniKasanDenCnt As Integer = 4                                   '加算電子
        Private Const B04KaniGensanDenCnt As Integer = 4                                  '減算電子
#End Region

        ''' <summary>
        ''' 帳票編集
        ''' </summary>
        ''' <param name="Report">レポート情報</param>
        ''' <param name="info">帳票に印字するデータ</param>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
            ' These datasets are read only for row counts and the style code; the editors receive
            ' info itself.
            Dim htsBeppyoRelationData As New HtsBeppyoRelationData 'データ
            Dim htsB04KasanMeisaiData As New HtsB04KasanMeisaiData 'データ
            Dim htsB04GenzanMeisaiData As New HtsB04GenzanMeisaiData 'データ
            ' Both flags stay False unless a row count exceeds its limit; kaniPattern is used only
            ' by the supplementary editor.
            Dim haihuKasan As Boolean = False  '配布用加減算フラグ
            Dim haihuGensan As Boolean = False '配布用減算フラグ
            Dim kaniPattern As Boolean = False '簡易パターン

            'データセット設定
            htsBeppyoRelationData.Merge(info.Data.Tables("M_HtsBeppyoRelation"))
            htsB04KasanMeisaiData.Merge(info.Data.Tables("M_HtsB04KasanMeisai"))
            htsB04GenzanMeisaiData.Merge(info.Data.Tables("M_HtsB04GenzanMeisai"))

            If ReportCommonInfo.Instance.Etax = True Then
                '報告書出力の場合

                '中小判定
                If htsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn.Equals("1") Then
                    kaniPattern = True '簡易パターン

                    '加減算データの存在チェック(簡易)
                    If B04KaniKasanDenCnt < htsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count Then
                        haihuKasan = True
                    End If

                    '減算データの存在チェック(簡易)
                    If B04KaniGensanDenCnt < htsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count Then
                        haihuGensan = True
                    End If

                    ' Each editor is created fresh, so the flags and UserContext must be assigned
                    ' before its OutputEdit call.
                    Dim edit As New HtsB04xKaniDenEdit
                    edit.JiyoKasan = haihuKasan
                    edit.JiyoGensan = haihuGensan
                    edit.UserContext = UserContext
                    edit.OutputEdit(Report, info)

                Else
                    '加減算データの存在チェック
                    If B04KasanDenCnt < htsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count Then
                        haihuKasan = True
                    End If

                    '減算データの存在チェック
                    If B04GensanCnt < htsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count Then
                        haihuGensan = True
                    End If

                    Dim edit As New HtsB04Edit
                    edit.JiyoKasan = haihuKasan
                    edit.JiyoGensan = haihuGensan
                    edit.UserContext = UserContext
                    edit.OutputEdit(Report, info)
                End If

                ' Runs only after the main editor has written, and only when at least one limit
                ' was exceeded.
                If haihuKasan = True OrElse haihuGensan = True Then
                    Dim edit As New HtsB04xJiyoDenEdit
                    edit.Kani = kaniPattern
                    edit.JiyoKasan = haihuKasan
                    edit.JiyoGensan = haihuGensan
                    edit.UserContext = UserContext
                    edit.OutputEdit(Report, info)
                End If

            Else
                '帳票出力の場合

                '中小判定
                If htsBeppyoRelationData.M_HtsBeppyoRelation(0).ShotokuCalcStyleKbn.Equals("1") Then
                    kaniPattern = True '簡易パターン

                    '加減算データの存在チェック(簡易)
                    If B04KaniKasanCnt < htsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count Then
                        haihuKasan = True
                    End If

                    '減算データの存在チェック(簡易)
                    If B04KaniGensanCnt < htsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count Then
                        haihuGensan = True
                    End If

                    Dim edit As New HtsB04KaniEdit
                    edit.JiyoKasan = haihuKasan
                    edit.JiyoGensan = haihuGensan
                    edit.UserContext = UserContext
                    edit.OutputEdit(Report, info)

                Else
                    '加減算データの存在チェック
                    If B04KasanCnt < htsB04KasanMeisaiData.M_HtsB04KasanMeisai.Count Then
                        haihuKasan = True
                    End If

                    '減算データの存在チェック
                    If B04GensanCnt < htsB04GenzanMeisaiData.M_HtsB04GenzanMeisai.Count Then
                        haihuGensan = True
                    End If

                    ' Same editor and same limits of 1 as the e-Tax non-simplified path; only the
                    ' supplementary editor below differs.
                    Dim edit As New HtsB04Edit
                    edit.JiyoKasan = haihuKasan
                    edit.JiyoGensan = haihuGensan
                    edit.UserContext = UserContext
                    edit.OutputEdit(Report, info)
                End If

                If haihuKasan = True OrElse haihuGensan = True Then
                    ' The printed path uses HtsB04xJiyoEdit in place of HtsB04xJiyoDenEdit, with
                    ' the same three settings.
                    Dim edit As New HtsB04xJiyoEdit
                    edit.Kani = kaniPattern
                    edit.JiyoKasan = haihuKasan
                    edit.JiyoGensan = haihuGensan
                    edit.UserContext = UserContext
                    edit.OutputEdit(Report, info)
                End If

            End If
        End Sub
    End Class

End Namespace
