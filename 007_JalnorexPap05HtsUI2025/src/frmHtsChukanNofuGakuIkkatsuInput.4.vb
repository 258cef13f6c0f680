' Drives the grids of the bulk input page for interim and already-paid tax amounts.
' SetIsGaikeiStandardKazeiHojin classifies the corporation from its basic-info and capital data.
' It stores the result in isGaikeiStandardKazeiHojin and isSelectetHtsC06Sono2 and shows one of
' four panels. The Initialized* routines size each grid from its data table, with a minimum row
' count. They copy row 0's formatting to every row and blank the values. GetData copies the
' entered values back into the dataset rows by row index, and it picks the grid and column layout
' from those two flags, so it depends on the classification having run.
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsChukanNofuGakuIkkatsuInput
    Inherits frmHtsTreePageBase

#Region "法人税中間納付額既納付額 有無セット"
    ''' <summary>
    ''' Shows exactly one of the four panels, making it visible and enabled, and hides and disables
    ''' the other three.
    ''' </summary>
    Private Sub SetIsGaikeiStandardKazeiHojin()

        ' Both flags are reset first, so running this again after the data changes cannot leave an
        ' earlier True in place.
        isSelectetHtsC06Sono2 = False
        isGaikeiStandardKazeiHojin = False

        With ShinkokushoInputData

            ' Only corporations whose HojinKbn equals HojinKbnFutsu and whose
            ' FutsuHojinIppanShadanKbn is off can become True. Every other corporation keeps
            ' isGaikeiStandardKazeiHojin False.
            If .HtsBasicInfoData.M_HtsBasicInfo(0).HojinKbn.Equals(HojinKbnFutsu) AndAlso Not .HtsBasicInfoData.M_HtsBasicInfo(0).FutsuHojinIppanShadanKbn Then

                ' The branch order matters. For fiscal years starting on or after 2025/04/01, the
                ' prior-period flag alone makes the result True. If this test fails, for example a
                ' year starting 2025/03/01 with ZenkiGaikeiKazeiKbn True, the code falls through
                ' to the liquidation and capital tests below.
                If DateValue("2025/04/01") <= UserContext.Komonsaki.FromJigyoNendo AndAlso .HtsBasicInfoData.M_HtsBasicInfo(0).ZenkiGaikeiKazeiKbn Then
                    isGaikeiStandardKazeiHojin = True
                ' When SeisanHojinKbn is "2", only the capital at dissolution is compared. The
                ' test is strict, so exactly 100,000,000 stays False.
                ElseIf .HtsBasicInfoData.M_HtsBasicInfo(0).SeisanHojinKbn = "2" Then
                    '清算法人；当期と同じ資本金の額を表示する
                    If .HtsB010CommonData.M_HtsB010Common(0).KaisanShihonkin > 100000000 Then
                        isGaikeiStandardKazeiHojin = True
                    End If
                ' Otherwise either the client's capital or the opening balance of capital
                ' contributions above 100,000,000 is enough, and either one alone makes the result
                ' True.
                ElseIf .CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).Shihonkin > 100000000 _
                    OrElse .HtsB05x01Data.M_HtsB05x01(0).ShihonShusshiKishuTsumitate > 100000000 Then

                    isGaikeiStandardKazeiHojin = True
                End If

            End If

        End With

        ' JigyoYoshikiKbn "1" selects the Sono2 layouts. In both cases the gaikei flag then
        ' chooses between the two panels.
        If ShinkokushoInputData.HtsBasicInfoData.M_HtsBasicInfo(0).JigyoYoshikiKbn.Equals("1") Then
            If isGaikeiStandardKazeiHojin Then
                pnlGaikeiStandardKazeiHojin.Visible = False
                pnlGaikeiStandardKazeiHojin.Enabled = False
                pnlGaikeiStandardKazeiHojinIgai.Visible = False
                pnlGaikeiStandardKazeiHojinIgai.Enabled = False
                pnlGaikeiStandardKazeiHojinSono2.Visible = True
                pnlGaikeiStandardKazeiHojinSono2.Enabled = True
                pnlGaikeiStandardKazeiHojinIgaiSono2.Visible = False
                pnlGaikeiStandardKazeiHojinIgaiSono2.Enabled = False
            Else
                pnlGaikeiStandardKazeiHojin.Visible = False
                pnlGaikeiStandardKazeiHojin.Enabled = False
                pnlGaikeiStandardKazeiHojinIgai.Visible = False
                pnlGaikeiStandardKazeiHojinIgai.Enabled = False
                pnlGaikeiStandardKazeiHojinSono2.Visible = False
                pnlGaikeiStandardKazeiHojinSono2.Enabled = False
                pnlGaikeiStandardKazeiHojinIgaiSono2.Visible = True
                pnlGaikeiStandardKazeiHojinIgaiSono2.Enabled = True
            End If

            ' Only this branch sets the flag, so GetData saves through GetData_HtsC06Sono2 only
            ' for the "1" layout.
            isSelectetHtsC06Sono2 = True
        Else

            If isGaikeiStandardKazeiHojin Then
                pnlGaikeiStandardKazeiHojin.Visible = True
                pnlGaikeiStandardKazeiHojin.Enabled = True
                pnlGaikeiStandardKazeiHojinIgai.Visible = False
                pnlGaikeiStandardKazeiHojinIgai.Enabled = False
                pnlGaikeiStandardKazeiHojinSono2.Visible = False
                pnlGaikeiStandardKazeiHojinSono2.Enabled = False
                pnlGaikeiStandardKazeiHojinIgaiSono2.Visible = False
                pnlGaikeiStandardKazeiHojinIgaiSono2.Enabled = False

                ' GetData reads column 7 of this grid into TokiChihohojinUp, so the relabelled
                ' header sits over that stored value.
                shtChukanNofuGakuDofukenKazeiHojin.ColumnHeaders(7, 0).Caption = "特別法人" & ControlChars.CrLf & "事業税"

            Else
                ' In this grid, column 5 is the relabelled one, and GetData reads it into
                ' TokiChihohojinUp.
                pnlGaikeiStandardKazeiHojin.Visible = False
                pnlGaikeiStandardKazeiHojin.Enabled = False
                pnlGaikeiStandardKazeiHojinIgai.Visible = True
                pnlGaikeiStandardKazeiHojinIgai.Enabled = True
                pnlGaikeiStandardKazeiHojinSono2.Visible = False
                pnlGaikeiStandardKazeiHojinSono2.Enabled = False
                pnlGaikeiStandardKazeiHojinIgaiSono2.Visible = False
                pnlGaikeiStandardKazeiHojinIgaiSono2.Enabled = False

                'Caption 変更
                shtChukanNofuGakuDofuken.ColumnHeaders(5, 0).Caption = "特別法人事業税"
            End If
        End If

    End Sub
#End Region

#Region "法人税中間納付額既納付額 Initialize"

    Private Sub InitializedGaikeiStandardKazeiHojin()
        ' The grid gets one row per C06 row and never fewer than five. For example, 3 data rows
        ' give 5 grid rows and 8 give 8.
        Dim MaxRows As Integer = ShinkokushoInputData.HtsC06Data.M_HtsC06.Count
        If MaxRows < 5 Then MaxRows = 5

        Dim ii As Integer
        With shtChukanNofuGakuDofukenKazeiHojin
            .MaxRows = MaxRows

            ' Tab and Enter are set not to move focus between cells through the controller.
            .Controller.IsMoveOnTab = False
            .Controller.IsFocusMoveOnEnter = False
        End With

        ' Format mode copies only the formatting of template row 0, and the height copy keeps each
        ' row as tall as row 0. This loop starts at row 0, so the template is also copied onto
        ' itself.
        For ii = 0 To MaxRows - 1
            shtChukanNofuGakuDofukenKazeiHojin.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtChukanNofuGakuDofukenKazeiHojin.MaxColumns - 1, 0), _
                     New GrapeCity.Win.ElTabelle.Position(0, ii), _
                                             GrapeCity.Win.ElTabelle.DataTransferMode.Format)
            shtChukanNofuGakuDofukenKazeiHojin.Rows(ii).Height = shtChukanNofuGakuDofukenKazeiHojin.Rows(0).Height
        Next
        ' Value mode blanks the values in every column of every row and leaves the formatting, so
        ' the grid starts empty before values are loaded.
        shtChukanNofuGakuDofukenKazeiHojin.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, _
            shtChukanNofuGakuDofukenKazeiHojin.MaxColumns - 1, MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
        shtChukanNofuGakuDofukenKazeiHojin.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' This has the same steps as the gaikei version, applied to the other grid.
    ''' </summary>
    Private Sub InitializedNotGaikeiStandardKazeiHojin()
        Dim MaxRows As Integer = ShinkokushoInputData.HtsC06Data.M_HtsC06.Count
        If MaxRows < 5 Then MaxRows = 5

        Dim ii As Integer
        With shtChukanNofuGakuDofuken
            .MaxRows = MaxRows

            .Controller.IsMoveOnTab = False
            .Controller.IsFocusMoveOnEnter = False
        End With

        ' The loop starts at 1 because row 0 is the template being copied.
        For ii = 1 To MaxRows - 1
            shtChukanNofuGakuDofuken.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtChukanNofuGakuDofuken.MaxColumns - 1, 0), _
                                    New GrapeCity.Win.ElTabelle.Position(0, ii), _
                                    GrapeCity.Win.ElTabelle.DataTransferMode.Format)
            shtChukanNofuGakuDofuken.Rows(ii).Height = shtChukanNofuGakuDofuken.Rows(0).Height
        Next
        shtChukanNofuGakuDofuken.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, _
            shtChukanNofuGakuDofuken.MaxColumns - 1, MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
        shtChukanNofuGakuDofuken.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' The row count comes from the HtsC06Sono2 table rather than HtsC06.
    ''' </summary>
    Private Sub InitializedGaikeiStandardKazeiHojinSono2()
        Dim MaxRows As Integer = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count
        If MaxRows < 5 Then MaxRows = 5

        Dim ii As Integer
        With shtChukanNofuGakuDofukenKazeiHojinSono2
            .MaxRows = MaxRows

            .Controller.IsMoveOnTab = False
            .Controller.IsFocusMoveOnEnter = False
        End With

        For ii = 1 To MaxRows - 1
            shtChukanNofuGakuDofukenKazeiHojinSono2.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtChukanNofuGakuDofukenKazeiHojinSono2.MaxColumns - 1, 0), _
                                    New GrapeCity.Win.ElTabelle.Position(0, ii), _
                                    GrapeCity.Win.ElTabelle.DataTransferMode.Format)
            shtChukanNofuGakuDofukenKazeiHojinSono2.Rows(ii).Height = shtChukanNofuGakuDofukenKazeiHojinSono2.Rows(0).Height
        Next
        shtChukanNofuGakuDofukenKazeiHojinSono2.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, _
            shtChukanNofuGakuDofukenKazeiHojinSono2.MaxColumns - 1, MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
        shtChukanNofuGakuDofukenKazeiHojinSono2.Controller.InitCell()
    End Sub

    Private Sub InitializedNotGaikeiStandardKazeiHojinSono2()
        ' This grid is also sized from HtsC06Sono2, with the same minimum of five rows.
        Dim MaxRows As Integer = ShinkokushoInputData.HtsC06Sono2Data.M_HtsC06Sono2.Count
        If MaxRows < 5 Then MaxRows = 5

        Dim ii As Integer
        With shtChukanNofuGakuDofukenSono2
            .MaxRows = MaxRows

            .Controller.IsMoveOnTab = False
            .Controller.IsFocusMoveOnEnter = False
        End With

        For ii = 1 To MaxRows - 1
            shtChukanNofuGakuDofukenSono2.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtChukanNofuGakuDofukenSono2.MaxColumns - 1, 0), _
                                    New GrapeCity.Win.ElTabelle.Position(0, ii), _
                                    GrapeCity.Win.ElTabelle.DataTransferMode.Format)
            shtChukanNofuGakuDofukenSono2.Rows(ii).Height = shtChukanNofuGakuDofukenSono2.Rows(0).Height
        Next
        shtChukanNofuGakuDofukenSono2.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, _
            shtChukanNofuGakuDofukenSono2.MaxColumns - 1, MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
        shtChukanNofuGakuDofukenSono2.Controller.InitCell()
    End Sub

    Private Sub InitializedShichoson()
        Dim MaxRows As Integer = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count
        ' This grid keeps at least seven rows.
        If MaxRows < 7 Then MaxRows = 7

        Dim ii As Integer
        With shtChukanNofuGakuShichoson
            .MaxRows = MaxRows

            .Controller.IsMoveOnTab = False
            .Controller.IsFocusMoveOnEnter = False
        End With

        For ii = 0 To MaxRows - 1
            shtChukanNofuGakuShichoson.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtChukanNofuGakuShichoson.MaxColumns - 1, 0), _
                                    New GrapeCity.Win.ElTabelle.Position(0, ii), _
                                    GrapeCity.Win.ElTabelle.DataTransferMode.Format)
            shtChukanNofuGakuShichoson.Rows(ii).Height = shtChukanNofuGakuShichoson.Rows(0).Height
        Next
        ' Only columns 0 to 2 are blanked, and any further columns keep their contents. Columns 1
        ' and 2 are the ones GetData reads back.
        shtChukanNofuGakuShichoson.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, _
           2, MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
        shtChukanNofuGakuShichoson.Controller.InitCell()
    End Sub

#End Region

    Private Sub GetData()
        ' Nothing is written back while IsSettingData is set.
        If IsSettingData Then Return

        ' Only the first B05x02 row receives the two text box values, and it does so only if that
        ' row exists.
        If 0 <> ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02.Count Then
            'データ取得：法人税期末事業年度に納付すべき税額　ウチ法人税・ウチ地方法人税
            ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0).NHojinChukanToukiHasseiZeiHojin = HtsCommon.GetNValue(txtHojinZei)
            ShinkokushoInputData.HtsB05x02Data.M_HtsB05x02(0).NHojinChukanToukiHasseiZeiChihoHojin = HtsCommon.GetNValue(txtChihoHojinZei)
        End If

        ' The Sono2 layout saves through its own routine, which skips the C06 loop below. The text
        ' boxes above and the C20 block below still run.
        If isSelectetHtsC06Sono2 Then
            GetData_HtsC06Sono2()
        Else

            If ShinkokushoInputData.HtsC06Data.M_HtsC06.Count <> 0 Then
                '法人税中間納付額既納付額データ取得
                Dim ii As Integer
                ' Grid row ii is written into C06 row ii, so the grid rows must stay in data-row
                ' order. Padding rows beyond Count are ignored, and column 0 is never read.
                For ii = 0 To ShinkokushoInputData.HtsC06Data.M_HtsC06.Count - 1
                    Dim row As HtsC06Data.M_HtsC06Row = ShinkokushoInputData.HtsC06Data.M_HtsC06(ii)
                    ' Each local starts at 0 and receives its cell after HtsCommon.GetNValue and
                    ' NullReplace.NDec.
                    Dim NKakuteiToukiHojinZeiwariChukanGaku As Decimal = 0  '確定（期末）の法人税割額の中間納付額（納付済額）相当額
                    Dim NKintowariKakuteiKintowariChukanGaku As Decimal = 0  '確定（期末）の均等割額の中間納付額（納付済額）相当額
                    Dim NChukanShotokuwariGaku As Decimal = 0  '確定（期末）の所得割額又は所得金額割額の中間納付額（納付済額）相当額

                    Dim NChukanFukakachiGaku As Decimal = 0  '中間納付額の内付加価値割額
                    Dim NChukanShihonGaku As Decimal = 0  '中間納付額の内資本割額

                    Dim NChukanShunyuGaku As Decimal = 0  '中間納付額の内収入割額
                    Dim NTokiChihohojinUp As Decimal = 0  '当期分の地方法人税額

                    ' The gaikei grid supplies columns 1 to 7. The other grid has no value-added
                    ' or capital columns, so the revenue and local corporate tax amounts come from
                    ' columns 4 and 5 instead of 6 and 7.
                    If isGaikeiStandardKazeiHojin Then
                        '外形標準課税対象法人
                        NKakuteiToukiHojinZeiwariChukanGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojin, New GrapeCity.Win.ElTabelle.Position(1, ii)))
                        NKintowariKakuteiKintowariChukanGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojin, New GrapeCity.Win.ElTabelle.Position(2, ii)))
                        NChukanShotokuwariGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojin, New GrapeCity.Win.ElTabelle.Position(3, ii)))

                        NChukanFukakachiGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojin, New GrapeCity.Win.ElTabelle.Position(4, ii)))
                        NChukanShihonGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojin, New GrapeCity.Win.ElTabelle.Position(5, ii)))

                        NChukanShunyuGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojin, New GrapeCity.Win.ElTabelle.Position(6, ii)))
                        NTokiChihohojinUp = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofukenKazeiHojin, New GrapeCity.Win.ElTabelle.Position(7, ii)))

                    Else

                        NKakuteiToukiHojinZeiwariChukanGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofuken, New GrapeCity.Win.ElTabelle.Position(1, ii)))
                        NKintowariKakuteiKintowariChukanGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofuken, New GrapeCity.Win.ElTabelle.Position(2, ii)))
                        NChukanShotokuwariGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofuken, New GrapeCity.Win.ElTabelle.Position(3, ii)))

                        NChukanShunyuGaku = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofuken, New GrapeCity.Win.ElTabelle.Position(4, ii)))
                        NTokiChihohojinUp = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuDofuken, New GrapeCity.Win.ElTabelle.Position(5, ii)))

                    End If

                    'データ設定
                    With row
                        .KakuteiToukiHojinZeiwariChukanGaku = NKakuteiToukiHojinZeiwariChukanGaku   '確定（期末）の法人税割額の中間納付額（納付済額）相当額
                        .KintowariKakuteiKintowariChukanGaku = NKintowariKakuteiKintowariChukanGaku  '確定（期末）の均等割額の中間納付額（納付済額）相当額
                        .ChukanShotokuwariGaku = NChukanShotokuwariGaku   '確定（期末）の所得割額又は所得金額割額の中間納付額（納付済額）相当額

                        ' For the non-gaikei layout, ChukanFukakachiGaku and ChukanShihonGaku are
                        ' not assigned, so the values they already hold remain.
                        If isGaikeiStandardKazeiHojin Then
                            .ChukanFukakachiGaku = NChukanFukakachiGaku  '中間納付額の内付加価値割額
                            .ChukanShihonGaku = NChukanShihonGaku   '中間納付額の内資本割額
                        End If

                        .ChukanShunyuGaku = NChukanShunyuGaku  '中間納付額の内収入割額
                        .TokiChihohojinUp = NTokiChihohojinUp   '当期分の地方法人税額
                    End With
                Next
            End If
        End If

        ' Each C20 row ii takes columns 1 and 2 of grid row ii. Grid rows past Count are padding
        ' and are skipped.
        If ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count <> 0 Then
            '調整額データ取得
            Dim MaxRows As Integer = shtChukanNofuGakuShichoson.MaxRows
            Dim ii As Integer
            For ii = 0 To ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai.Count - 1
                Dim row As HtsC20MeisaiData.M_HtsC20MeisaiRow = ShinkokushoInputData.HtsC20MeisaiData.M_HtsC20Meisai(ii)
                With row
                    .KakuteiToukiHojinZeiwariGakuUchi = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuShichoson, New GrapeCity.Win.ElTabelle.Position(1, ii)))
                    .KintoKakuteiToukiHojinZeiwariGakuUchi = NullReplace.NDec(HtsCommon.GetNValue(shtChukanNofuGakuShichoson, New GrapeCity.Win.ElTabelle.Position(2, ii)))
                End With
            Next
        End If
    End Sub

End Class
