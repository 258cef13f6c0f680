' Recomputes the B05x01f detail balances and their totals. CalcControl and CalcBeppyo both just
' pass ds to Calc, which recalculates SashihikiShihon on each detail row and sums the four amount
' columns into the first header row. The DataSet is edited in place and returned.
Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.NullReplace
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Hts.Data2025.XSD
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Common.Data.XSD
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    ''' ************************************************************************************************
    ''' <summary>
    ''' ½È¯½ÄÌáºİ¯Àè°(Âޝޱ¹)
    ''' </summary>
    ''' <remarks></remarks>
    ''' ************************************************************************************************
    <ClassVersionAttribute("1.0.0")> _
    Public Class HtsB05x01fCalcLogic
        Inherits BusinessLogicBase


        ' ****************************************************************
        ' §^Ý¾°ÙFunctionޝޱ¹
        ' ----------------------------------------------------------------
        ' \¦:ÊÞª²İÊŞ°À¯Ìß¯Ä¯(Htsb05x01f)ÌÃİÊŞ°ÀÇ¤Ù¼®İ
        ' Os: UserContext    ÕÞ°¦ËÝÃÈŞİ¹
        '     ds             Ìß¯Ä¯ÃÞ°À¾ÝÀ
        ' õ: ds             Ìß¯Ä¯ÃÞ°À¾ÝÀ
        ' ****************************************************************
        Public Function CalcControl(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            'Hts«Ù»¸Ş®İÌÃİÊŞ°À³»¼®İ¨¶ÞÉ
            ds = Me.Calc(UserContext, ds)

            Return ds
        End Function

        ''' <summary>
        ''' Identical to CalcControl; both entry points run the same Calc.
        ''' </summary>
        Public Function CalcBeppyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            'Hts«Ù»¸Ş®İÌÃİÊŞ°À³»¼®İ¨¶ÞÉ
            ds = Me.Calc(UserContext, ds)

            Return ds
        End Function

        Public Function Calc(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim tbl As DataTable                                    'Ãİ°ÌÞÙ
            Dim i As Integer                                        '·Ü³×ÞÀ
            Dim rowRokuge As DataRow                                'Ù­³×Ì³Ü½Ì½ÌÎ

            ' The header table needs at least one row, since the totals are written to row 0.
            rowRokuge = ds.Tables(M_HtsB05x01f.TableName).Rows(0)
            tbl = ds.Tables(M_HtsB05x01fMeisai.TableName)

            '??1³ŕ=Ô˜Öİǝµğ×ݿ
            rowRokuge(M_HtsB05x01f.KishuShihonTotal) = System.DBNull.Value
            ' All four totals are cleared first so the loop adds up from a blank start instead of
            ' onto a previous run's figures; with no detail rows they stay DBNull.
            rowRokuge(M_HtsB05x01f.TokiGenshoTotal) = System.DBNull.Value
            rowRokuge(M_HtsB05x01f.TokiZokaTotal) = System.DBNull.Value
            rowRokuge(M_HtsB05x01f.SashihikiShihonTotal) = System.DBNull.Value

            '??2³ŕ=Ô˜Öİǝµğ×ݿZ°Ä
            For i = 0 To tbl.Rows.Count - 1
                ' Balance is the opening amount minus the decrease plus the increase, e.g. 1000 -
                ' 200 + 50 = 850.
                tbl.Rows(i)(M_HtsB05x01fMeisai.SashihikiShihon) = NDec(tbl.Rows(i)(M_HtsB05x01fMeisai.KishuShihon)) - NDec(tbl.Rows(i)(M_HtsB05x01fMeisai.TokiGensho)) + NDec(tbl.Rows(i)(M_HtsB05x01fMeisai.TokiZoka))

                '??3³ŕ=Ù­³×îմݿ³ŕ³»¼®İ
                rowRokuge(M_HtsB05x01f.KishuShihonTotal) = NDec(rowRokuge(M_HtsB05x01f.KishuShihonTotal)) + NDec(tbl.Rows(i)(M_HtsB05x01fMeisai.KishuShihon))
                rowRokuge(M_HtsB05x01f.TokiGenshoTotal) = NDec(rowRokuge(M_HtsB05x01f.TokiGenshoTotal)) + NDec(tbl.Rows(i)(M_HtsB05x01fMeisai.TokiGensho))
                rowRokuge(M_HtsB05x01f.TokiZokaTotal) = NDec(rowRokuge(M_HtsB05x01f.TokiZokaTotal)) + NDec(tbl.Rows(i)(M_HtsB05x01fMeisai.TokiZoka))
                ' Summed after this row's balance is recomputed, so SashihikiShihonTotal is the
                ' total of the new balances.
                rowRokuge(M_HtsB05x01f.SashihikiShihonTotal) = NDec(rowRokuge(M_HtsB05x01f.SashihikiShihonTotal)) + NDec(tbl.Rows(i)(M_HtsB05x01fMeisai.SashihikiShihon))
            Next

            '??4³ŕ=ÁİÀ²³»¼®İÁ°Ä­³×µ°À
            Return ds

        End Function

    End Class

End Namespace
