' Sets row 0 of M_HtsSaigaiKesson: copies the loss total from row 0 of M_HtsB07x01 and adds the
' two carry-back loss amounts. CalcControl and CalcBeppyo both delegate to Calc.
' HtsSaigaiKampuSeikyuCalcLogic then copies SaigaiKessonKingaku from this row.
Option Explicit On
Option Strict On

Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.BusinessLogic2025

    Public Class HtsSaigaiKessonCalcLogic
        Inherits BusinessLogicBase

        Public Function CalcControl(ByVal UserContext As UserContextData, _
                                    ByVal ds As DataSet) As DataSet

            ' Returns the same DataSet after Calc updates it.
            Call Me.Calc(UserContext, ds)

            Return ds

        End Function

        Public Function CalcBeppyo(ByVal UserContext As UserContextData, _
                                   ByVal ds As DataSet) As DataSet

            Call Me.Calc(UserContext, ds)

            Return ds

        End Function

        Public Function Calc(ByVal UserContext As UserContextData, _
                             ByVal ds As DataSet) As DataSet

            ' Both tables must hold a first row, or the indexing throws.
            Dim r0 As DataRow = ds.Tables("M_HtsB07x01").Rows(0)
            Dim r As DataRow = ds.Tables("M_HtsSaigaiKesson").Rows(0)

            ' Unlike other fields, this value is overwritten unconditionally; no flag protects a
            ' hand-entered amount.
            r("SaigaiKessonKingaku") = NDec(r0("KurimodoshiSaigaiSonshitsuTotal"))

            '当期繰戻し金額
            r("KampuNendoKurimodoshiKingaku") = NDec(r("KurimodoshiKessonKingaku1")) + NDec(r("KurimodoshiKessonKingaku2"))

            Return ds

        End Function

    End Class

End Namespace
