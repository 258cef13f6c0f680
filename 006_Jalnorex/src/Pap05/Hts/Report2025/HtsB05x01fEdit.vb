' Fills one report form from two tables in the passed dataset: a single header row of capital
' totals and up to ten detail rows. OutputEdit opens the form and, for internal printing, picks
' layers by checking whether any checked amount falls outside an eleven-digit range. It then
' applies position correction and writes the fields, and it closes the form whether or not those
' steps throw. EditDataSet and IsShukushoLayer each copy the same two tables into their own typed
' datasets, so neither depends on the other's state.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025

    <ClassVersionAttribute("1.6.0")>
    Public Class HtsB05x01fEdit
        Inherits EditBase

        Private Const ClassName As String = "HtsB05x01fEdit"
        Private Const FormName As String = "CORHT51F"

        ''' <summary>
        ''' FormOpen sits outside the Try, so FormClose in the Finally runs only after the form has
        ''' opened. Corporation and any other print kind skip layer selection entirely.
        ''' </summary>
        Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

            Report.FormOpen(FormName, False)

            Try
                '印刷種類より設定するレイヤーを指定する
                Select Case ReportCommonInfo.Instance.PrintSyurui
                    Case PrintSyurui.Naibu
                        ' Both choices keep layer C. They differ only in B versus A, depending on
                        ' whether some amount is out of range.
                        If IsShukushoLayer(info.Data) Then
                            Report.LayerSet("B,C")
                        Else
                            Report.LayerSet("A,C")
                        End If
                    Case PrintSyurui.Corporation
                    Case Else
                End Select

                '位置補正より設定する場合
                PositionSetting(Report, info)

                '帳票項目の編集
                EditDataSet(Report, info)
            Finally
                Report.FormClose()
            End Try
        End Sub

        ''' <summary>
        ''' 縮小レイヤー判定
        ''' </summary>
        ''' <returns>True:縮小レイヤー Else:レイヤー</returns>
        Private Function IsShukushoLayer(ByVal ds As DataSet) As Boolean
            Dim tmpB05x01f As HtsB05x01fData
            Dim tmpB05x01fMeisai As HtsB05x01fMeisaiData
            '項目の範囲から大きさ判定
            Dim LimitMaxVal As Decimal = 99999999999D
            Dim LimitMinVal As Decimal = -99999999999D

            tmpB05x01f = New HtsB05x01fData()
            tmpB05x01fMeisai = New HtsB05x01fMeisaiData()

            ' Merge copies the untyped tables into typed datasets so their rows can be read
            ' through typed columns.
            tmpB05x01f.Merge(ds.Tables("M_HtsB05x01f"))
            tmpB05x01fMeisai.Merge(ds.Tables("M_HtsB05x01fMeisai"))

            Dim ret As Boolean

            ' If either table has no rows, the result is False and the A,C layers are used, even
            ' when the other table holds large amounts.
            If tmpB05x01f.M_HtsB05x01f.Count <= 0 OrElse tmpB05x01fMeisai.M_HtsB05x01fMeisai.Count <= 0 Then
                ret = False
            Else
                ret = IsOutGakuLengthOther(LimitMaxVal, LimitMinVal, tmpB05x01f.M_HtsB05x01f(0), tmpB05x01fMeisai.M_HtsB05x01fMeisai)
            End If

            ' These copies are released here because only the Boolean result leaves this function.
            tmpB05x01f.Dispose()
            tmpB05x01fMeisai.Dispose()

            Return ret
        End Function

        ''' <summary>
        ''' 縮小レイヤー判定
        ''' </summary>
        ''' <param name="limitMaxVal">項目範囲最大</param>
        ''' <param name="limitMinVal">項目範囲最小</param>
        ''' <param name="rowHts05x01f">内容</param>
        ''' <param name="rowHts05x01fMeisai">内容</param>
        ''' <returns>True:縮小レイヤー Else:レイヤー</returns>
        Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal,
                                              ByVal rowHts05x01f As HtsB05x01fData.M_HtsB05x01fRow,
                                              ByVal rowHts05x01fMeisai As HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiDataTable) As Boolean

            ' Any one of the four header totals outside the range ends the check at once with
            ' True.
            With rowHts05x01f
                If limitMaxVal < .KishuShihonTotal OrElse .KishuShihonTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .TokiGenshoTotal OrElse .TokiGenshoTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .TokiZokaTotal OrElse .TokiZokaTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .SashihikiShihonTotal OrElse .SashihikiShihonTotal < limitMinVal Then
                    Return True
                End If
            End With

            Dim i As Integer
            ' Only the first ten detail rows are checked, because the loop exits after i = 9. This
            ' matches the ten rows written by EditDataSetB05x01fMeisai. With twelve rows, rows 11
            ' and 12 are never checked and never printed.
            For i = 0 To rowHts05x01fMeisai.Count - 1
                With rowHts05x01fMeisai(i)
                    If limitMaxVal < .KishuShihon OrElse .KishuShihon < limitMinVal Then
                        Return True
                    End If

                    If limitMaxVal < .TokiGensho OrElse .TokiGensho < limitMinVal Then
                        Return True
                    End If

                    If limitMaxVal < .TokiZoka OrElse .TokiZoka < limitMinVal Then
                        Return True
                    End If

                    If limitMaxVal < .SashihikiShihon OrElse .SashihikiShihon < limitMinVal Then
                        Return True
                    End If
                End With
                If i >= 9 Then Exit For
            Next

            Return False
        End Function

        ''' <summary>
        ''' Builds its own typed copies from info.Data, then passes them to the header and detail
        ''' writers in that order.
        ''' </summary>
        Public Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
            Dim B05x01f As HtsB05x01fData = New HtsB05x01fData
            Dim B05x01fMeisai As HtsB05x01fMeisaiData = New HtsB05x01fMeisaiData

            B05x01f.Merge(info.Data.Tables("M_HtsB05x01f"))
            B05x01fMeisai.Merge(info.Data.Tables("M_HtsB05x01fMeisai"))

            Dim Hts05x01fRow As HtsB05x01fData.M_HtsB05x01fRow
            Dim Hts05x01fMeisaiRow As HtsB05x01fMeisaiData.M_HtsB05x01fMeisaiRow

            ' When the header table is empty, one row is added carrying only JimushoID and NaibuID
            ' from UserContext. This lets EditDataSetB05x01f index row 0 without an out-of-range
            ' error.
            If 0 = B05x01f.M_HtsB05x01f.Count Then
                Hts05x01fRow = B05x01f.M_HtsB05x01f.NewM_HtsB05x01fRow

                Hts05x01fRow.JimushoID = UserContext.JimushoID
                Hts05x01fRow.NaibuID = UserContext.Komonsaki.NaibuID

                B05x01f.M_HtsB05x01f.AddM_HtsB05x01fRow(Hts05x01fRow)
            End If


            ' The same guarantee is given for the detail table, so at least one detail slot is
            ' always written. The placeholder row has MeisaiID 0.
            If 0 = B05x01fMeisai.M_HtsB05x01fMeisai.Count Then
                Hts05x01fMeisaiRow = B05x01fMeisai.M_HtsB05x01fMeisai.NewM_HtsB05x01fMeisaiRow

                Hts05x01fMeisaiRow.JimushoID = UserContext.JimushoID
                Hts05x01fMeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
                Hts05x01fMeisaiRow.MeisaiID = 0

                B05x01fMeisai.M_HtsB05x01fMeisai.AddM_HtsB05x01fMeisaiRow(Hts05x01fMeisaiRow)
            End If

            EditDataSetB05x01f(report, B05x01f)
            EditDataSetB05x01fMeisai(report, B05x01fMeisai)

            B05x01f.Dispose()
            B05x01fMeisai.Dispose()
        End Sub

        Private Sub EditDataSetB05x01f(ByVal report As EngineBase, ByVal b05x01f As HtsB05x01fData)
            ' The period start and end dates and the name come from UserContext rather than from
            ' the dataset.
            ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
            ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
            ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

            With b05x01f.M_HtsB05x01f(0)
                ' The header totals use a pattern ending in 0. In the detail rows only
                ' SashihikiShihon does, while the other three detail amounts use a pattern ending
                ' in #.
                ReportText(report, "KishuShihonTotal", HtsReportCommon.NRSetFormat(.NKishuShihonTotal, "#,###,###,###,##0", 19, True))
                ReportText(report, "TokiGenshoTotal", HtsReportCommon.NRSetFormat(.NTokiGenshoTotal, "#,###,###,###,##0", 19, True))
                ReportText(report, "TokiZokaTotal", HtsReportCommon.NRSetFormat(.NTokiZokaTotal, "#,###,###,###,##0", 19, True))
                ReportText(report, "SashihikiShihonTotal", HtsReportCommon.NRSetFormat(.NSashihikiShihonTotal, "#,###,###,###,##0", 19, True))
                ReportText(report, "Biko", .NBiko)
            End With

            ' When the Etax flag is set, a fixed text is written to DEN-TEKIYONENDO, and only
            ' under that single name, not through ReportText.
            If ReportCommonInfo.Instance.Etax Then
                report.Text("DEN-TEKIYONENDO", "令七・四・一")
            End If
        End Sub

        Private Sub EditDataSetB05x01fMeisai(ByVal report As EngineBase, ByVal b05x01fMeisai As HtsB05x01fMeisaiData)
            With b05x01fMeisai
                Dim i As Integer
                Dim j As Integer
                For i = 0 To .M_HtsB05x01fMeisai.Count - 1
                    With .M_HtsB05x01fMeisai(i)
                        ' The field index is 1-based, so row i = 0 fills KabuShurui(1) and so on,
                        ' and row i = 9 fills the tenth set of fields.
                        j = i + 1
                        ReportText(report, "KabuShurui(" & j.ToString & ")", .NKabuShurui)
                        ReportText(report, "KishuShihon(" & j.ToString & ")", HtsReportCommon.NRSetFormat(.NKishuShihon, "#,###,###,###,###", 19, True))
                        ReportText(report, "TokiGensho(" & j.ToString & ")", HtsReportCommon.NRSetFormat(.NTokiGensho, "#,###,###,###,###", 19, True))
                        ReportText(report, "TokiZoka(" & j.ToString & ")", HtsReportCommon.NRSetFormat(.NTokiZoka, "#,###,###,###,###", 19, True))
                        ReportText(report, "SashihikiShihon(" & j.ToString & ")", HtsReportCommon.NRSetFormat(.NSashihikiShihon, "#,###,###,###,##0", 19, True))
                    End With
                    ' Stops after the tenth row, the same limit IsOutGakuLengthOther uses when
                    ' choosing the layer.
                    If i >= 9 Then Exit For
                Next
            End With
        End Sub

        ''' <summary>
        ''' Every value is set under two object names: the plain name and the same name with "-S"
        ''' appended. Each field therefore has to exist under both names on the form.
        ''' </summary>
        Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
            report.Text(objname, value)
            report.Text(objname & "-S", value)
        End Sub
    End Class
End Namespace
