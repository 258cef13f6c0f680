Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common.UI
Imports GrapeCity.Win.ElTabelle

Public Class frmHtsC06RitsuHyoji
    Inherits frmHtsChihozeiZeritsuHyojiBase

#Region "変数定義"
    Private shtZeiritsuTokubetsukuKinto As Object
#End Region

#Region "初期処理"
    '============================================================================
    ' 改訂　履歴　　
    '  管理NO    日付       修正内容
    '  00000001  2009/05/22 標準税率
    ' 　　　　　　　　　　　法人設定機能向上のための法人設定Ｄｂ修正
    '============================================================================
    ''' <summary>
    ''' シート初期化
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()

        ' Setting MaxMRows to 0 before InitCell leaves each sheet with no records, so it starts
        ' empty until ShowData sizes it from the data.
        shtZeiritsuKenHojin.MaxMRows = 0
        shtZeiritsuKenHojin.Controller.InitCell()

        shtZeiritsuGaikei.MaxMRows = 0
        shtZeiritsuGaikei.Controller.InitCell()

        shtZeiritsuGaikeiGai.MaxMRows = 0
        shtZeiritsuGaikeiGai.Controller.InitCell()

        lblZeiritsuKenKintoJoken.Text = GetKintowariGuideMessage("Todofuken")

    End Sub
#End Region

#Region "データ表示"
    ''' <summary>
    ''' データの表示を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub ShowData()

        ' The four routines read separate tables and write separate controls, so their order only
        ' decides which controls are filled first. An exception in one routine stops the routines
        ' after it.
        ShowTodofukenHojinZeiritsu()
        ShowTodofukenKintowari()
        ShowJigyozeiGaikeiKazeiTaishoGai()
        ShowJigyozeiGaikeiKazeiTaisho()

    End Sub
#End Region

#Region "内部メソッド"

    ''' <summary>
    ''' 都道府県民税法人税率情報を表示します。（特別区以外）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowTodofukenHojinZeiritsu()
        Dim todofukenZeirituKenHojin As CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojinRow()
        Dim zeiritsuKenHojinTable As CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojinDataTable = ShinkokushoInputData.CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojin
        '------------------------------------------------------
        ' 2009/05/22 標準税率機能追加
        '------------------------------------------------------
        Dim shtZeirituKenHojinTodofukenCode As String = HyojyunKazeiTodofukenCode
        If zeiritsuKenHojinTable.Any(Function(r) r.TodofukenCode.Equals(TodofukenCode) AndAlso Not r.TokubetsukuKbn) Then
            shtZeirituKenHojinTodofukenCode = TodofukenCode
        End If
        '-----------------------'
        todofukenZeirituKenHojin = (From r In zeiritsuKenHojinTable
                                    Where r.TodofukenCode.Equals(shtZeirituKenHojinTodofukenCode) AndAlso Not r.TokubetsukuKbn
                                    Order By r.MeisaiID).ToArray()

        Try
            Dim todofukenZeirituKenHojinCount As Integer = todofukenZeirituKenHojin.Count
            ' Drawing is switched off while the sheet is resized and filled, and the Finally block
            ' switches it back on so the sheet repaints even if filling a row throws.
            shtZeiritsuKenHojin.Redraw = False
            ' MaxMRows must be set and InitCell called before MRows(i) is written below. The
            ' records arrive in ascending MeisaiID order, so sheet record i holds the row with the
            ' i-th lowest MeisaiID. With no matching rows the count is 0 and the sheet stays
            ' empty.
            shtZeiritsuKenHojin.MaxMRows = todofukenZeirituKenHojinCount
            shtZeiritsuKenHojin.Controller.InitCell()

            Dim todofukenZeirituKenHojinRow As CmmZeiritsuKenHojinData.M_CmmZeiritsuKenHojinRow = Nothing
            ' Declares two inner slots, indices 0 and 1, one for each physical row of a sheet
            ' record. This sheet fills only slot 0, so slot 1 stays Nothing.
            Dim valueBlock(1)() As Object
            For i As Integer = 0 To todofukenZeirituKenHojin.Count - 1
                todofukenZeirituKenHojinRow = todofukenZeirituKenHojin(i)

                ' Eight columns in sheet order: the rate, then condition 1 (kind name, amount,
                ' range name), the connector name, and condition 2 (kind name, amount, range
                ' name). The GetTekiyoYoken helpers turn stored codes into display names, and
                ' condition 2 uses the Hojinzei kind lookup.
                valueBlock(0) = New Object() { _
                                               todofukenZeirituKenHojinRow.Zeiritsu, _
                                               GetTekiyoYokenShurui1Name(todofukenZeirituKenHojinRow.Yoken1Shurui), _
                                               todofukenZeirituKenHojinRow.Yoken1Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituKenHojinRow.Yoken1Hani), _
                                               GetTekiyoYokenSetsuzokushiName(todofukenZeirituKenHojinRow.YokenSetsuzokushi), _
                                               GetTekiyoYokenShurui2NameHojinzei(todofukenZeirituKenHojinRow.Yoken2Shurui), _
                                               todofukenZeirituKenHojinRow.Yoken2Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituKenHojinRow.Yoken2Hani) _
                                             }

                shtZeiritsuKenHojin.MRows(i).ValueBlock = valueBlock
            Next i
            todofukenZeirituKenHojinRow = Nothing

        Finally
            shtZeiritsuKenHojin.Redraw = True
            todofukenZeirituKenHojin = Nothing
            zeiritsuKenHojinTable = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' 都道府県均等割の情報を表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowTodofukenKintowari()
        Dim todofukenZeirituKenKintoRow As CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKintoRow
        Dim zeiritsuKenKintoTable As CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKintoDataTable = ShinkokushoInputData.CmmZeiritsuKenKintoData.M_CmmZeiritsuKenKinto
        Dim shtZeirituKenKintoTodofukenCode As String = HyojyunKazeiTodofukenCode
        If zeiritsuKenKintoTable.Any(Function(r) r.TodofukenCode.Equals(TodofukenCode)) Then
            shtZeirituKenKintoTodofukenCode = TodofukenCode
        End If

        ' Sorting by MeisaiID in descending order and taking FirstOrDefault keeps only the row
        ' with the highest MeisaiID. For example, rows with MeisaiID 1, 2 and 3 display the values
        ' of row 3. When neither code has any rows, the result is Nothing.
        todofukenZeirituKenKintoRow = (From r In zeiritsuKenKintoTable
                                       Where r.TodofukenCode.Equals(shtZeirituKenKintoTodofukenCode)
                                       Order By r.MeisaiID Descending).FirstOrDefault

        ' When no row is found, all five boxes are cleared instead of keeping whatever they showed
        ' before.
        If todofukenZeirituKenKintoRow Is Nothing Then
            txtDai1goZeiritsu.DBValue = Nothing
            txtDai2goZeiritsu.DBValue = Nothing
            txtDai3goZeiritsu.DBValue = Nothing
            txtDai4goZeiritsu.DBValue = Nothing
            txtDai5goZeiritsu.DBValue = Nothing
        Else
            txtDai1goZeiritsu.DBValue = todofukenZeirituKenKintoRow.Dai1goZeiritsu
            txtDai2goZeiritsu.DBValue = todofukenZeirituKenKintoRow.Dai2goZeiritsu
            txtDai3goZeiritsu.DBValue = todofukenZeirituKenKintoRow.Dai3goZeiritsu
            txtDai4goZeiritsu.DBValue = todofukenZeirituKenKintoRow.Dai4goZeiritsu
            txtDai5goZeiritsu.DBValue = todofukenZeirituKenKintoRow.Dai5goZeiritsu
        End If
        todofukenZeirituKenKintoRow = Nothing

    End Sub

    ''' <summary>
    ''' 事業税（外形標準課税対象外）の情報を表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowJigyozeiGaikeiKazeiTaishoGai()
        Dim todofukenZeirituGaikeiGai As CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGaiRow()
        Dim zeiritsuGaikeiGaiTable As CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGaiDataTable = ShinkokushoInputData.CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGai
        '------------------------------------------------------
        ' 2009/05/22 標準税率機能追加
        '------------------------------------------------------
        Dim shtZeirituGaikeiGaiTodofukenCode As String = HyojyunKazeiTodofukenCode
        ' Same fallback rule as ShowTodofukenKintowari, with no TokubetsukuKbn filter. The
        ' matching rows are read in ascending MeisaiID order.
        If zeiritsuGaikeiGaiTable.Any(Function(r) r.TodofukenCode.Equals(TodofukenCode)) Then
            shtZeirituGaikeiGaiTodofukenCode = TodofukenCode
        End If
        '-----------------------'
        todofukenZeirituGaikeiGai = (From r In zeiritsuGaikeiGaiTable
                                     Where r.TodofukenCode.Equals(shtZeirituGaikeiGaiTodofukenCode)
                                     Order By r.MeisaiID).ToArray()

        Try
            Dim todofukenZeirituGaikeiGaiCount As Integer = todofukenZeirituGaikeiGai.Count
            shtZeiritsuGaikeiGai.Redraw = False
            ' The sheet must be sized before InitCell so that MRows(i) exists for every i in the
            ' loop. Zero matching rows leaves an empty sheet.
            shtZeiritsuGaikeiGai.MaxMRows = todofukenZeirituGaikeiGaiCount
            shtZeiritsuGaikeiGai.Controller.InitCell()

            Dim todofukenZeirituGaikeiGaiRow As CmmZeiritsuGaikeiGaiData.M_CmmZeiritsuGaikeiGaiRow = Nothing
            ' Both slots are used here, because each record of this sheet spans two physical rows.
            Dim valueBlock(1)() As Object
            For i As Integer = 0 To todofukenZeirituGaikeiGai.Count - 1
                todofukenZeirituGaikeiGaiRow = todofukenZeirituGaikeiGai(i)
                ' First row, sixteen columns: nine rate values, then condition 1, the connector
                ' and condition 2. Condition 2 uses the Jigyozei kind lookup, not the Hojinzei one
                ' used on the KenHojin sheet.
                valueBlock(0) = New Object() { _
                                               todofukenZeirituGaikeiGaiRow.Tokubetsu400Under, _
                                               todofukenZeirituGaikeiGaiRow.Tokubetsu400Over, _
                                               todofukenZeirituGaikeiGaiRow.TokubetsuKeigenFutekiyo, _
                                               todofukenZeirituGaikeiGaiRow.Futsu400Under, _
                                               todofukenZeirituGaikeiGaiRow.Futsu800Under, _
                                               todofukenZeirituGaikeiGaiRow.Futsu800Over, _
                                               todofukenZeirituGaikeiGaiRow.FutsuKeigenFutekiyo, _
                                               todofukenZeirituGaikeiGaiRow.DenkiShotokuwari, _
                                               todofukenZeirituGaikeiGaiRow.DenkiShunyuwari, _
                                               GetTekiyoYokenShurui1Name(todofukenZeirituGaikeiGaiRow.Yoken1Shurui), _
                                               todofukenZeirituGaikeiGaiRow.Yoken1Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituGaikeiGaiRow.Yoken1Hani), _
                                               GetTekiyoYokenSetsuzokushiName(todofukenZeirituGaikeiGaiRow.YokenSetsuzokushi), _
                                               GetTekiyoYokenShurui2NameJigyozei(todofukenZeirituGaikeiGaiRow.Yoken2Shurui), _
                                               todofukenZeirituGaikeiGaiRow.Yoken2Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituGaikeiGaiRow.Yoken2Hani) _
                                             }

                ' The second row puts Nothing in the nine rate columns so that conditions 3 and 4
                ' line up under conditions 1 and 2. YokenSetsuzokushi2 joins conditions 3 and 4,
                ' and condition 4 uses the Shurui4 kind lookup.
                valueBlock(1) = New Object() { _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               GetTekiyoYokenShurui1Name(todofukenZeirituGaikeiGaiRow.Yoken3Shurui), _
                                               todofukenZeirituGaikeiGaiRow.Yoken3Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituGaikeiGaiRow.Yoken3Hani), _
                                               GetTekiyoYokenSetsuzokushiName(todofukenZeirituGaikeiGaiRow.YokenSetsuzokushi2), _
                                               GetTekiyoYokenShurui4NameJigyozei(todofukenZeirituGaikeiGaiRow.Yoken4Shurui), _
                                               todofukenZeirituGaikeiGaiRow.Yoken4Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituGaikeiGaiRow.Yoken4Hani) _
                                             }

                ' The whole two-row block is assigned to record i in one step.
                shtZeiritsuGaikeiGai.MRows(i).ValueBlock = valueBlock
            Next i
            todofukenZeirituGaikeiGaiRow = Nothing

        Finally
            ' Drawing is restored in Finally so that an exception while filling does not leave the
            ' sheet with drawing switched off.
            shtZeiritsuGaikeiGai.Redraw = True
            todofukenZeirituGaikeiGai = Nothing
            zeiritsuGaikeiGaiTable = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' 事業税（外形標準課税対象）の情報を表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowJigyozeiGaikeiKazeiTaisho()
        Dim todofukenZeirituGaikei As CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikeiRow()
        Dim zeiritsuGaikeiTable As CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikeiDataTable = ShinkokushoInputData.CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikei
        '------------------------------------------------------
        ' 2009/05/22 標準税率機能追加
        '------------------------------------------------------
        Dim shtZeirituGaikeiTodofukenCode As String = HyojyunKazeiTodofukenCode
        If zeiritsuGaikeiTable.Any(Function(r) r.TodofukenCode.Equals(TodofukenCode)) Then
            shtZeirituGaikeiTodofukenCode = TodofukenCode
        End If
        '-----------------------'
        todofukenZeirituGaikei = (From r In zeiritsuGaikeiTable
                                  Where r.TodofukenCode.Equals(shtZeirituGaikeiTodofukenCode)
                                  Order By r.MeisaiID).ToArray()

        Try
            Dim todofukenZeirituGaikeiCount As Integer = todofukenZeirituGaikei.Count
            shtZeiritsuGaikei.Redraw = False
            ' Resize and InitCell come before the loop writes MRows(i), just as on the other two
            ' sheets. A count of 0 leaves the sheet empty.
            shtZeiritsuGaikei.MaxMRows = todofukenZeirituGaikeiCount
            shtZeiritsuGaikei.Controller.InitCell()

            Dim todofukenZeirituGaikeiRow As CmmZeiritsuGaikeiData.M_CmmZeiritsuGaikeiRow = Nothing
            Dim valueBlock(1)() As Object
            For i As Integer = 0 To todofukenZeirituGaikei.Count - 1
                todofukenZeirituGaikeiRow = todofukenZeirituGaikei(i)

                ' Same sixteen-column shape as the GaikeiGai sheet: nine rate values, then
                ' condition 1, the connector and condition 2. Only the nine rate fields differ
                ' between the two tables.
                valueBlock(0) = New Object() { _
                                               todofukenZeirituGaikeiRow.Shotokuwari400Under, _
                                               todofukenZeirituGaikeiRow.Shotokuwari800Under, _
                                               todofukenZeirituGaikeiRow.Shotokuwari800Over, _
                                               todofukenZeirituGaikeiRow.ShotokuwariKeigenFutekiyo, _
                                               todofukenZeirituGaikeiRow.Fukakachiwari, _
                                               todofukenZeirituGaikeiRow.Shihonwari, _
                                               todofukenZeirituGaikeiRow.DenkiFukakachiwari, _
                                               todofukenZeirituGaikeiRow.DenkiShihonwari, _
                                               todofukenZeirituGaikeiRow.DenkiShunyuwari, _
                                               GetTekiyoYokenShurui1Name(todofukenZeirituGaikeiRow.Yoken1Shurui), _
                                               todofukenZeirituGaikeiRow.Yoken1Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituGaikeiRow.Yoken1Hani), _
                                               GetTekiyoYokenSetsuzokushiName(todofukenZeirituGaikeiRow.YokenSetsuzokushi), _
                                               GetTekiyoYokenShurui2NameJigyozei(todofukenZeirituGaikeiRow.Yoken2Shurui), _
                                               todofukenZeirituGaikeiRow.Yoken2Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituGaikeiRow.Yoken2Hani) _
                                             }

                ' Same padding as the GaikeiGai sheet. The nine Nothing cells keep conditions 3
                ' and 4 under conditions 1 and 2, joined by YokenSetsuzokushi2.
                valueBlock(1) = New Object() { _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               Nothing, _
                                               GetTekiyoYokenShurui1Name(todofukenZeirituGaikeiRow.Yoken3Shurui), _
                                               todofukenZeirituGaikeiRow.Yoken3Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituGaikeiRow.Yoken3Hani), _
                                               GetTekiyoYokenSetsuzokushiName(todofukenZeirituGaikeiRow.YokenSetsuzokushi2), _
                                               GetTekiyoYokenShurui4NameJigyozei(todofukenZeirituGaikeiRow.Yoken4Shurui), _
                                               todofukenZeirituGaikeiRow.Yoken4Kingaku, _
                                               GetTekiyoYokenHanniName(todofukenZeirituGaikeiRow.Yoken4Hani) _
                                             }

                shtZeiritsuGaikei.MRows(i).ValueBlock = valueBlock
            Next i
            todofukenZeirituGaikeiRow = Nothing

        Finally
            ' Drawing is switched back on whether or not filling succeeded, so a failed row cannot
            ' leave the sheet without repainting.
            shtZeiritsuGaikei.Redraw = True
            todofukenZeirituGaikei = Nothing
            zeiritsuGaikeiTable = Nothing
        End Try

    End Sub

#End Region

End Class
