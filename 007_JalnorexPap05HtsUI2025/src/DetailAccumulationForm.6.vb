' Copies the return figures held in ShinkokushoInputData onto this form's controls. SetDataB05x01
' fills the summary text boxes from the first M_HtsB05x01 row. When a page is selected, it also
' marks some boxes with the FuriStateMisyu text state, driven by boolean flag columns.
' SetDataB05x01Meisai fills the shtRiekiTsumitateKeisanMeisaisho sheet from the M_HtsB05x01Meisai
' rows, adding formatted rows when the sheet is too short and blanking leftover rows. GetData
' calls GetDataB05x01 and then GetDataB05x01Meisai, but only while IsSettingData is false.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.Data2025
Partial Public Class frmHtsB05x01
    Inherits frmHtsTreePageBase

#Region "表示処理"
    ''' <summary>
    ''' Fills the summary text boxes from the first M_HtsB05x01 row. If that table is empty, no
    ''' control is touched, so whatever the boxes showed before stays on screen. isPageSelect does
    ''' not affect which values are written; it only decides whether the highlight states are
    ''' refreshed.
    ''' </summary>
    Private Sub SetDataB05x01(ByVal isPageSelect As Boolean)
        Dim dtm_HtsB05x02 As HtsB05x02Data.M_HtsB05x02Row
        With ShinkokushoInputData.HtsB05x02Data
            If 0 >= .M_HtsB05x02.Count Then
                dtm_HtsB05x02 = .M_HtsB05x02.NewM_HtsB05x02Row
            Else
                dtm_HtsB05x02 = .M_HtsB05x02(0)
            End If
        End With

        With ShinkokushoInputData.HtsB05x01Data
            ' Guarding on the row count keeps M_HtsB05x01(0) from being read when the table has no
            ' rows.
            If 0 < .M_HtsB05x01.Count Then

                ' Only row 0 is read, and any further rows in M_HtsB05x01 are ignored. Every block
                ' below follows the same four-column pattern, with box 1 taking KishuTsumitate
                ' (opening balance), box 2 KichuGensho (decrease), box 3 KichuZoka (increase) and
                ' box 4 SashihikiTsumitate (closing balance).
                With .M_HtsB05x01(0)
                    '利益準備金
                    HtsCommon.SetNValue(txtRiekiJyunbikin1, .NRiekiReserveKishuTsumitate)
                    ' Every value goes through HtsCommon.SetNValue, so reading these nullable
                    ' columns is left to that helper rather than done here.
                    HtsCommon.SetNValue(txtRiekiJyunbikin2, .NRiekiReserveKichuGensho)
                    HtsCommon.SetNValue(txtRiekiJyunbikin3, .NRiekiReserveKichuZoka)
                    HtsCommon.SetNValue(txtRiekiJyunbikin4, .NRiekiReserveSashihikiTsumitate)

                    '繰越損益金
                    '期首現在
                    HtsCommon.SetNValue(txtKurikoshiSoneki1, .NKurikoshiKishuTsumitate)
                    '当期減少額
                    HtsCommon.SetNValue(txtKurikoshiSoneki2, .NKurikoshiKichuGensho)
                    '当期増加額のうち
                    HtsCommon.SetNValue(txtKurikoshiSoneki3Uchi, .NKurikoshiKichuZokaUchi)
                    '当期増加額
                    HtsCommon.SetNValue(txtKurikoshiSoneki3, .NKurikoshiKichuZoka)
                    '翌期繰越額のうち
                    HtsCommon.SetNValue(txtKurikoshiSoneki4Uchi, .NKurikoshiKichuZokaUchi)
                    '翌期繰越額
                    HtsCommon.SetNValue(txtKurikoshiSoneki4, .NKurikoshiSashihikiTsumitate)

                    '納税充当金
                    '前期末残高
                    HtsCommon.SetNValue(txtNozeiJyuto1, .NNozeiKishuTsumitate)
                    '当期減少額
                    HtsCommon.SetNValue(txtNozeiJyuto2, .NNozeiKichuGensho)
                    '当期増加額
                    HtsCommon.SetNValue(txtNozeiJyuto3, .NNozeiKichuZoka)
                    '翌期繰越額
                    HtsCommon.SetNValue(txtNozeiJyuto4, .NNozeiSashihikiTsumitate)

                    '未納法人税
                    '前期末残高
                    HtsCommon.SetNValue(txtMinoHojinzei1, .NMinoHojinKishuTsumitate)
                    '当期減少額
                    HtsCommon.SetNValue(txtMinoHojinzei2, .NMinoHojinKichuGensho)
                    '当期増加額
                    '中間
                    HtsCommon.SetNValue(txtMinoHojinChukan, .NMinoHojinKichuZokaChukan)
                    '確定
                    HtsCommon.SetNValue(txtMinoHojinKakutei, .NMinoHojinKichuZokaKakutei)
                    '翌期繰越額
                    HtsCommon.SetNValue(txtMinoHojinzei4, .NMinoHojinSashihikiTsumitate)

                    '未納道府県民税
                    '前期末残高
                    HtsCommon.SetNValue(txtMinoTodofuken1, .NMinoDofukenKishuTsumitate)
                    '当期減少額
                    HtsCommon.SetNValue(txtMinoTodofuken2, .NMinoDofukenKichuGensho)
                    '当期増加額
                    '中間
                    HtsCommon.SetNValue(txtMinoTodofukenChukan, .NMinoDofukenKichuZokaChukan)
                    '確定
                    HtsCommon.SetNValue(txtMinoTodofukenKakutei, .NMinoDofukenKichuZokaKakutei)
                    '翌期繰越額
                    HtsCommon.SetNValue(txtMinoTodofuken4, .NMinoDofukenSashihikiTsumitate)

                    '未納市町村民税
                    '前期末残高
                    HtsCommon.SetNValue(txtMinoShityoson1, .NMinoShichosonKishuTsumitate)
                    '当期減少額
                    HtsCommon.SetNValue(txtMinoShityoson2, .NMinoShichosonKichuGensho)
                    '当期増加額
                    '中間
                    HtsCommon.SetNValue(txtMinoShityosonChukan, .NMinoShichosonKichuZokaChukan)
                    '確定
                    HtsCommon.SetNValue(txtMinoShityosonKakutei, .NMinoShichosonKichuZokaKakutei)
                    '翌期繰越額
                    HtsCommon.SetNValue(txtMinoShityoson4, .NMinoShichosonSashihikiTsumitate)

                    '利益積立金額 差引合計額
                    '期首残高
                    HtsCommon.SetNValue(txtRiekiSashihikiGokei1, .NRiekiTsumitateKishuTsumitateTotal)
                    '当期減少
                    HtsCommon.SetNValue(txtRiekiSashihikiGokei2, .NRiekiTsumitateKichuGenshoTotal)
                    '当期増加
                    HtsCommon.SetNValue(txtRiekiSashihikiGokei3, .NRiekiTsumitateKichuZokaTotal)
                    '翌期
                    HtsCommon.SetNValue(txtRiekiSashihikiGokei4, .NRiekiTsumitateSashihikiTsumitateTotal)

                    '資本金又は出資金
                    '期首残高
                    HtsCommon.SetNValue(txtShihonShusshikin1, .NShihonShusshiKishuTsumitate)
                    '当期減少額
                    HtsCommon.SetNValue(txtShihonShusshikin2, .NShihonShusshiKichuGensho)
                    '当期増加額
                    HtsCommon.SetNValue(txtShihonShusshikin3, .NShihonShusshiKichuZoka)
                    '翌期
                    HtsCommon.SetNValue(txtShihonShusshikin4, .NShihonShusshiSashihikiTsumitate)

                    '資本準備金
                    HtsCommon.SetNValue(txtShihonJyunbikin1, .NShihonReserveKishuTsumitate)
                    HtsCommon.SetNValue(txtShihonJyunbikin2, .NShihonReserveKichuGensho)
                    HtsCommon.SetNValue(txtShihonJyunbikin3, .NShihonReserveKichuZoka)
                    HtsCommon.SetNValue(txtShihonJyunbikin4, .NShihonReserveSashihikiTsumitate)

                    '資本金等の額 区分１
                    HtsCommon.SetNValue(txtKbnSpaceName25, .NShihonKbnName1)
                    HtsCommon.SetNValue(txtKbnSpace25Kin1, .NShihonKishuTsumitate1)
                    HtsCommon.SetNValue(txtKbnSpace25Kin2, .NShihonKichuGensho1)
                    HtsCommon.SetNValue(txtKbnSpace25Kin3, .NShihonKichuZoka1)
                    HtsCommon.SetNValue(txtKbnSpace25Kin4, .NShihonSashihikiTsumitate1)

                    '資本金等の額 区分２
                    HtsCommon.SetNValue(txtKbnSpaceName26, .NShihonKbnName2)
                    HtsCommon.SetNValue(txtKbnSpace26Kin1, .NShihonKishuTsumitate2)
                    HtsCommon.SetNValue(txtKbnSpace26Kin2, .NShihonKichuGensho2)
                    HtsCommon.SetNValue(txtKbnSpace26Kin3, .NShihonKichuZoka2)
                    HtsCommon.SetNValue(txtKbnSpace26Kin4, .NShihonSashihikiTsumitate2)

                    '差引合計額
                    HtsCommon.SetNValue(txtShihonSashihikiGokei1, .NShihonKishuTsumitateTotal)
                    HtsCommon.SetNValue(txtShihonSashihikiGokei2, .NShihonKichuGenshoTotal)
                    HtsCommon.SetNValue(txtShihonSashihikiGokei3, .NShihonKichuZokaTotal)
                    HtsCommon.SetNValue(txtShihonSashihikiGokei4, .NShihonSashihikiTsumitate)

                    ' Text states are refreshed only when a page is selected. On other calls the
                    ' values are rewritten, but each box keeps the state it already had.
                    If isPageSelect Then
                        ' A box gets FuriStateMisyu only when its flag is non-null and True; a
                        ' null or False flag resets it to None, so a mark left over from earlier
                        ' data is cleared. The Is...Null test must come first, because AndAlso
                        ' then skips reading the typed column, and a typed DataSet throws when a
                        ' null column is read.
                        If Not .IsMinoHojinKichuGenshoKbnNull AndAlso .MinoHojinKichuGenshoKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoHojinzei2, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoHojinzei2, UIUtil.TextState.None)
                        End If
                        ' The same null-then-True rule is applied to the interim (中間) and final
                        ' (確定) increase boxes of each unpaid tax and to their decrease boxes.
                        If Not .IsMinoHojinKichuZokaChukanKbnNull AndAlso .MinoHojinKichuZokaChukanKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoHojinChukan, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoHojinChukan, UIUtil.TextState.None)
                        End If
                        If Not .IsMinoHojinKichuZokaKakuteiKbnNull AndAlso .MinoHojinKichuZokaKakuteiKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoHojinKakutei, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoHojinKakutei, UIUtil.TextState.None)
                        End If
                        If Not .IsMinoDofukenKichuGenshoKbnNull AndAlso .MinoDofukenKichuGenshoKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoTodofuken2, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoTodofuken2, UIUtil.TextState.None)
                        End If
                        If Not .IsMinoDofukenKichuZokaChukanKbnNull AndAlso .MinoDofukenKichuZokaChukanKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoTodofukenChukan, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoTodofukenChukan, UIUtil.TextState.None)
                        End If
                        If Not .IsMinoDofukenKichuZokaKakuteiKbnNull AndAlso .MinoDofukenKichuZokaKakuteiKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoTodofukenKakutei, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoTodofukenKakutei, UIUtil.TextState.None)
                        End If
                        If Not .IsMinoShichosonKichuGenshoKbnNull AndAlso .MinoShichosonKichuGenshoKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoShityoson2, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoShityoson2, UIUtil.TextState.None)
                        End If
                        If Not .IsMinoShichosonKichuZokaChukanKbnNull AndAlso .MinoShichosonKichuZokaChukanKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoShityosonChukan, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoShityosonChukan, UIUtil.TextState.None)
                        End If
                        If Not .IsMinoShichosonKichuZokaKakuteiKbnNull AndAlso .MinoShichosonKichuZokaKakuteiKbn = True Then
                            Framework.UI.UIUtil.SetResultTextState(txtMinoShityosonKakutei, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtMinoShityosonKakutei, UIUtil.TextState.None)
                        End If

                        ' The closing capital or contribution box is marked in the same way,
                        ' driven by ShihonShusshiSashihikiTsumitateKbn.
                        If .ShihonShusshiSashihikiTsumitateKbn Then
                            Framework.UI.UIUtil.SetResultTextState(txtShihonShusshikin4, UIUtil.TextState.FuriStateMisyu)
                        Else
                            Framework.UI.UIUtil.SetResultTextState(txtShihonShusshikin4, UIUtil.TextState.None)
                        End If
                    End If
                End With
            End If
        End With
    End Sub
    ''' <summary>
    ''' Writes the detail rows into the sheet, one sheet row per data row, with the same row index.
    ''' Columns 1 and 3 to 6 take the name and the four amounts, and column 7 takes a per-row
    ''' marker. When isPageSelect is true, it first clears values and grows the sheet; the sheet
    ''' never shrinks.
    ''' </summary>
    Private Sub SetDataB05x01Meisai(ByVal isPageSelect As Boolean)
        With ShinkokushoInputData.HtsB05x01MeisaiData
            Dim mRowCount As Integer = .M_HtsB05x01Meisai.Count
            If 0 <= mRowCount Then
                With shtRiekiTsumitateKeisanMeisaisho
                    ' Repainting is turned off during the many cell writes and turned back on
                    ' after both loops. An exception in between would leave Redraw off.
                    .Redraw = False
                    '行数をリセット（複製された行は削除）
                    .KeyAction(KeyAction.LastCell)
                    If isPageSelect Then
                        ' maxRow is the index of the current last sheet row, not a count.
                        Dim maxRow As Integer = .MaxRows - 1
                        ' Only values in columns 0 to 6 of every existing row are cleared, and
                        ' cell formats are kept. Column 7 is not cleared here, but both loops
                        ' below rewrite it for every row.
                        shtRiekiTsumitateKeisanMeisaisho.Clear(New Range(0, 0, 6, maxRow), DataTransferMode.Values)
                        ' The sheet grows only when there are more data rows than sheet rows. For
                        ' example, with 3 sheet rows (maxRow = 2) and 5 data rows, 2 < 4, so
                        ' MaxRows becomes 5 and k runs 2 to 3, which formats new rows 3 and 4.
                        If maxRow < mRowCount - 1 Then
                            .MaxRows = mRowCount
                            ' Row 0 across all columns is the template whose formats are copied
                            ' onto each added row, so new rows look and behave like the first one.
                            Dim rang As New Range(0, 0, .MaxColumns - 1, 0)
                            Dim k As Integer
                            For k = maxRow To mRowCount - 2
                                ' Each added row gets the form's LineHeight before receiving row
                                ' 0's formats.
                                .Rows(k + 1).Height = LineHeight
                                shtRiekiTsumitateKeisanMeisaisho.Copy(rang, New Position(0, k + 1), DataTransferMode.Formats)
                            Next
                            ' InitCell runs once, after all added rows have been formatted.
                            shtRiekiTsumitateKeisanMeisaisho.Controller.InitCell()
                        End If
                    End If

                    ' mRowCount now holds the last data index. With an empty table it becomes -1,
                    ' so the fill loop does not run and the blanking loop starts at row 0.
                    mRowCount = mRowCount - 1
                    Dim i As Integer
                    For i = 0 To mRowCount
                        With ShinkokushoInputData.HtsB05x01MeisaiData.M_HtsB05x01Meisai(i)
                            HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(1, i), .NKbnName)
                            HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(3, i), .NKishuTsumitate)
                            HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(4, i), .NKichuGensho)
                            HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(5, i), .NKichuZoka)
                            HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(6, i), .NSashihikiTsumitate)
                            ' Column 7 gets "0" for the first data row and "1" for every later
                            ' row. These markers are rewritten on every call, so they follow the
                            ' row's position, not its content.
                            If i = 0 Then
                                HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(7, i), "0")
                            Else
                                HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(7, i), "1")
                            End If

                        End With
                    Next
                    ' Sheet rows past the data are emptied with DBNull.Value rather than removed.
                    ' For example, with 5 sheet rows and 3 data rows, rows 3 and 4 are blanked in
                    ' columns 1 and 3 to 7.
                    For i = mRowCount + 1 To (.MaxRows - 1)
                        HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(1, i), DBNull.Value)
                        HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(3, i), DBNull.Value)
                        HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(4, i), DBNull.Value)
                        HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(5, i), DBNull.Value)
                        HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(6, i), DBNull.Value)
                        HtsCommon.SetNValue(shtRiekiTsumitateKeisanMeisaisho, New Position(7, i), DBNull.Value)
                    Next

                    .Redraw = True

                    ' SetNumberMeisai is called after Redraw is back on, once every row holds its
                    ' final values.
                    SetNumberMeisai()
                End With
            End If
        End With
    End Sub
    ''' <summary>
    ''' Reads the form back through the two GetData... methods, with the summary read before the
    ''' detail rows. isPageSelect is passed only to the detail read.
    ''' </summary>
    Private Sub GetData(ByVal isPageSelect As Boolean)
        ' While IsSettingData is true, the method returns without reading any control.
        If IsSettingData Then Return
        GetDataB05x01()
        GetDataB05x01Meisai(isPageSelect)
    End Sub
#End Region
End Class
