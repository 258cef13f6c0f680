' Prints the special-depreciation schedule (form B16-08) on a single form, filled from one table
' of yearly rows. OutputEdit copies the table from the supplied data set and opens the form.
' CheckDataSet then adds a placeholder row if the table is empty. Under SelectedPage, a layer set
' is chosen by checking eight raw amounts on every row against fixed limits. EditDataSet writes
' the header fields and at most seven rows, and each value goes to a named object and its -S
' counterpart.
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
''' <summary>
''' 特別償却額の累計額等の付属資料(様式B16-08)の設定を行う
''' </summary>
<ClassVersionAttribute("11.3.0")> _
Public Class HtsB16x08Edit
    Inherits EditBase

    Private Const ClassName As String = "HtsB16x08Edit"
    Private amari As Integer = 0
    Private pagecnt As Integer = 0

    ''' <summary>
    ''' 出力
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Dim b16x08 As New Jalnorex.Pap05.Hts.Data2025.HtsB16x08Data

        b16x08.Merge(info.Data.Tables("M_HtsB16x08"))

        ' Only one form is opened whatever the row count, and the FormClose in Finally runs even
        ' if filling the form throws.
        Report.FormOpen("Corhtg80", False)
        Try

            '#2: 帳票ダミーデータの作成

            CheckDataSet(info.Data, b16x08)

            '#3: 帳票オブジェクトに出力項目の設定

            'メイン関連帳票情報の設定

            Select Case ReportCommonInfo.Instance.PrintSyurui
                ' AutoSelectPage leaves the layers untouched. SelectedPage picks B,C when any
                ' checked amount is out of range and A,C otherwise.
                Case PrintSyurui.AutoSelectPage
                    'データが１つの場合のデータを出力する
                Case PrintSyurui.SelectedPage
                    If (IsShukushoLayer(info.Data, b16x08) = True) Then
                        Report.LayerSet("B,C")
                    Else
                        Report.LayerSet("A,C")
                    End If
            End Select

            '印刷位置調整
            PositionSetting(Report, info)

            EditDataSet(Report, info, b16x08)

        Finally
            Report.FormClose()
        End Try

        b16x08.Dispose()
    End Sub

    ''' <summary>
    ''' 縮小帳票に該当する場合はTrueを返す
    ''' </summary>
    Private Function IsShukushoLayer(ByVal ds As DataSet, ByVal b16x08 As HtsB16x08Data) As Boolean

        ' A narrower range than form B16-07 uses. 1,000,000,000 is above the maximum and
        ' -100,000,000 is below the minimum, while 999,999,999 and -99,999,999 still fit.
        Dim limitMaxVal As Decimal = 999999999
        Dim limitMinVal As Decimal = -99999999

        Return IsOutGakuLengthOther(limitMaxVal, _
                              limitMinVal, b16x08)
    End Function

    ''' <summary>
    ''' 金額が最大桁数を超える場合は、Trueを返す（縮小レイアウト対応用)
    ''' </summary>
    ''' <param name="limitMaxVal">制限最大値</param>
    ''' <param name="limitMinVal">制限最小値</param>
    Private Function IsOutGakuLengthOther(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal b16x08 As HtsB16x08Data) As Boolean

        ' Every row in the table is checked, not only the seven that EditDataSetb16x08Meisai
        ' writes. The first out-of-range field returns True, and falling through the loop returns
        ' False.
        With b16x08
            For i As Integer = 0 To b16x08.M_HtsB16x08.Count - 1

                If limitMaxVal < .M_HtsB16x08(i).ShutokuKingakuTotal OrElse _
                    .M_HtsB16x08(i).ShutokuKingakuTotal < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .M_HtsB16x08(i).SonkinSannyuLimit OrElse _
                    .M_HtsB16x08(i).SonkinSannyuLimit < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .M_HtsB16x08(i).SonkinKeiriGaku OrElse _
                    .M_HtsB16x08(i).SonkinKeiriGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .M_HtsB16x08(i).SonkinSannyuFusokuGaku OrElse _
                    .M_HtsB16x08(i).SonkinSannyuFusokuGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .M_HtsB16x08(i).SonkinSannyuChokaGaku OrElse _
                    .M_HtsB16x08(i).SonkinSannyuChokaGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .M_HtsB16x08(i).ZenkiKurikoshiGaku OrElse _
                    .M_HtsB16x08(i).ZenkiKurikoshiGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .M_HtsB16x08(i).TokiSonkinNinyoGaku OrElse _
                    .M_HtsB16x08(i).TokiSonkinNinyoGaku < limitMinVal Then
                    Return True
                End If

                If limitMaxVal < .M_HtsB16x08(i).YokukiKurikoshiGaku OrElse _
                    .M_HtsB16x08(i).YokukiKurikoshiGaku < limitMinVal Then
                    Return True
                End If

            Next

        End With


    End Function

    ''' <summary>帳票オブジェクトに出力項目を設定する</summary>
    Public Sub EditDataSet(ByVal Report As EngineBase, _
                           ByVal info As OutputInfoItem, _
                           ByVal b16x08 As HtsB16x08Data)
        ' Header first, then the detail rows; both write into the single open form.
        EditDataSetb16x08(Report, b16x08)
        EditDataSetb16x08Meisai(Report, b16x08)
    End Sub

    ''' <summary>
    ''' ダミーの帳票データセットに設定するユーザーメソッド
    ''' </summary>
    ''' <param name="ds">取得データセット</param>
    ''' <param name="b16x08">帳票データセット</param>
    Private Sub CheckDataSet(ByVal ds As DataSet, ByVal b16x08 As HtsB16x08Data)

        Dim row As DataRow
        ' An empty table gets one placeholder row with the office and internal IDs from
        ' UserContext and MeisaiID "0", so the detail loop always has at least one row to write.
        If 0 = b16x08.M_HtsB16x08.Count Then
            row = b16x08.M_HtsB16x08.NewM_HtsB16x08Row
            CType(row, HtsB16x08Data.M_HtsB16x08Row).JimushoID = UserContext.JimushoID
            CType(row, HtsB16x08Data.M_HtsB16x08Row).NaibuID = UserContext.Komonsaki.NaibuID
            CType(row, HtsB16x08Data.M_HtsB16x08Row).MeisaiID = "0"
            b16x08.M_HtsB16x08.AddM_HtsB16x08Row(CType(row, HtsB16x08Data.M_HtsB16x08Row))
        End If

        ' Merges the table, including any placeholder row, back into the caller's data set.
        ds.Merge(b16x08.M_HtsB16x08)
    End Sub

    Private Sub EditDataSetb16x08(ByVal report As EngineBase, ByVal b16x08 As HtsB16x08Data)

        ReportText(report, "WR-B000-000-ZGYO-ZI", CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ReportText(report, "WR-B000-000-ZGYO-IT", CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))
        ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

        'ETAX対応
        If ReportCommonInfo.Instance.Etax Then
            ' In e-Tax mode a fixed text goes to DEN-TEKIYONENDO; here it is written together with
            ' the header, once per form.
            report.Text("DEN-TEKIYONENDO", "令七・四・一")  '適用年度の項目名でレイアウトに変更
        End If

    End Sub

    Private Sub EditDataSetb16x08Meisai(ByVal report As EngineBase, ByVal b16x08 As HtsB16x08Data)

        Dim index As Integer = 0
        Dim largeIndex As Integer
        Dim strIndex As String

        ' At most seven rows are written, indices 0 to 6. With 10 rows, rows 7 to 9 are not placed
        ' on the form.
        largeIndex = b16x08.M_HtsB16x08.Count - 1
        If largeIndex > 6 Then
            largeIndex = 6
        End If

        Dim start_index As Integer = 0

        For i As Integer = start_index To largeIndex
            index = index + 1
            strIndex = index.ToString("00")
            Dim dt As HtsB16x08Data.M_HtsB16x08Row = b16x08.M_HtsB16x08(i)
            ' The first slot gets no business-period dates; slots 02 onward receive their own
            ' row's from and to dates.
            If index <> 1 Then
                ReportText(report, "WR-B160-080-ZG-ZI-01(" + strIndex + ")", CreateDateString(dt.NJigyoNendoFrom, False, False))
                ReportText(report, "WR-B160-080-ZG-IT-01(" + strIndex + ")", CreateDateString(dt.NJigyoNendoTo, False, False))
            End If
            ReportText(report, "WA-B160-080-02(" + strIndex + ")", NRSetFormat(dt.NShutokuKingakuTotal, "#,###,###,###,###", 19, True))
            ' The month count uses the format ### and the flag False, unlike most of the amounts
            ' around it.
            ReportText(report, "WA-B160-080-TUKI-03(" + strIndex + ")", NRSetFormat(dt.NTokiTsuki, "###", 19, False)) '文字
            ReportText(report, "WA-B160-080-04(" + strIndex + ")", NRSetFormat(dt.NSonkinSannyuLimit, "#,###,###,###,###", 19, True))
            'BugNo.1101
            If dt.ShutokuKingakuTotal > 0D Then
                '取得価額合計が0より大きい場合のみ、損金経理額にMAXを設定
                ReportText(report, "WA-B160-080-05(" + strIndex + ")", NRSetFormat(dt.SonkinKeiriGaku, "#,###,###,###,##0", 19, False))

            Else
                '取得価額合計が0以下の場合は、通常処理
                ReportText(report, "WA-B160-080-05(" + strIndex + ")", NRSetFormat(dt.NSonkinKeiriGaku, "#,###,###,###,###", 19, False))

            End If
            'End BugNo.1101

            ReportText(report, "WA-B160-080-06(" + strIndex + ")", NRSetFormat(dt.NSonkinSannyuFusokuGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-080-07(" + strIndex + ")", NRSetFormat(dt.NSonkinSannyuChokaGaku, "#,###,###,###,###", 19, True))
            ' The prior-period carry-forward is passed with flag False, as column 05 is, while the
            ' neighbouring amounts use True.
            ReportText(report, "WA-B160-080-08(" + strIndex + ")", NRSetFormat(dt.NZenkiKurikoshiGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B160-080-09(" + strIndex + ")", NRSetFormat(dt.NTokiSonkinNinyoGaku, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B160-080-10(" + strIndex + ")", NRSetFormat(dt.NYokukiKurikoshiGaku, "#,###,###,###,###", 19, True))
            dt = Nothing
        Next


    End Sub


    ''' <summary>
    ''' Writes every value both to objname and to objname with -S appended.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
        report.Text(objname + "-S", value)
    End Sub

End Class
End Namespace
