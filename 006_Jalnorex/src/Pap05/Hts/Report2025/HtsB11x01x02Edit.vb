' Fills one report form with a header, a list of detail rows and a footer, using the typed tables
' carried in the output data set. OutputEdit opens the form and pads any empty source table with a
' placeholder row. For A3S printing it then picks layers from the number of printable detail rows
' and from whether any amount falls outside a fixed range. It writes the data and always closes
' the form. EditDataSet derives a condition code into the shared field mjyoken before the header
' and detail writers read it, and that code decides which groups of cells get values. Most cell
' writes go through ReportText, which repeats each value on the base object and its -S, -M and
' -S-M variants.
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports MR = Jalnorex.Pap05.Framework.Report.Engine.ReportCommonInfo
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.Report2025
<ClassVersion("11.4.0")> _
Public Class HtsB11x01x02Edit
    Inherits EditBase

#Region "定数定義"
    Private Const ClassName As String = "HtsB11x01x02Edit"
    ''' <summary>
    ''' Condition code built by getjyoken from two 0/1 flags: jyoken1 when neither flag is set,
    ''' jyoken2 when only ikkatsu is set, jyoken3 when only kuri is set, and jyoken4 when both are
    ''' set.
    ''' </summary>
    Private Enum jyokenkbn
        jyoken1 = 0
        jyoken2 = 1
        jyoken3 = 2
        jyoken4 = 3
    End Enum
#End Region

#Region "メンバ変数"
    ''' <summary>
    ''' Holds the condition code for the current output. It is written only by EditDataSet before
    ''' the header and detail editors run, so calling those editors alone would read the previous
    ''' value, or jyoken1 as the default.
    ''' </summary>
    Private mjyoken As jyokenkbn
#End Region

#Region "プロパティ"
    Private Property jyoken() As jyokenkbn
        Get
            Return mjyoken
        End Get
        Set(ByVal value As jyokenkbn)
            mjyoken = value
        End Set
    End Property
#End Region

#Region "様式編集処理"
    ''' <summary>
    ''' 様式編集処理
    ''' </summary>
    ''' <param name="Report">EngineBaseを継承したReportクラスのインスタンス</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' The form must be open before any layer, position or text call; the Finally block closes
        ' it even when checking or editing throws.
        Report.FormOpen("Corhtb12", False)
        ' CheckDataSet runs first because it adds a placeholder row to each empty table in
        ' info.Data, and IsShukushoLayer and the edit methods read row 0 of those tables without
        ' checking the count.
        Try
            'データセットチェック
            CheckDataSet(info.Data)

            ' Only A3S printing chooses layers here; A9 sets none, and any other print type also
            ' sets none because there is no Case Else.
            Select Case ReportCommonInfo.Instance.PrintSyurui
                Case PrintSyurui.A9

                Case PrintSyurui.A3S
                    'レイヤ設定
                    Dim tblmeisai As New HtsB11x01x02MeisaiData
                    ' Merging into a fresh typed data set gives typed row access for counting.
                    tblmeisai.Merge(info.Data.Tables("M_HtsB11x01x02Meisai"))
                    Dim lCount As Integer = 0
                    ' Counts rows with the same outputkbn test that EditDataSetB11x01x02Meisai
                    ' uses, so the layer choice matches the number of detail slots actually
                    ' filled.
                    For i As Integer = 0 To tblmeisai.M_HtsB11x01x02Meisai.Count - 1
                        If Me.outputkbn(tblmeisai.M_HtsB11x01x02Meisai(i)) Then lCount += 1
                    Next
                    ' Layers A and B serve fewer than 8 printed rows, C and D serve 8 or more, and
                    ' B or D is used when IsShukushoLayer is True; E to H are always on. Example:
                    ' 9 printed rows and one detail balance of 12,000,000 give "D,E,F,G,H", while
                    ' 3 rows within range give "A,E,F,G,H".
                    If lCount >= 8 Then
                        If IsShukushoLayer(info.Data) Then
                            Report.LayerSet("D,E,F,G,H")
                        Else
                            Report.LayerSet("C,E,F,G,H")
                        End If
                    Else
                        If IsShukushoLayer(info.Data) Then
                            Report.LayerSet("B,E,F,G,H")
                        Else
                            Report.LayerSet("A,E,F,G,H")
                        End If

                    End If

            End Select

            '座標設定
            PositionSetting(Report, info)

            'データの設定
            EditDataSet(Report, info)

        Finally
            '終了
            Report.FormClose()
        End Try

    End Sub

#Region "縮小レイヤーの判定"

    ''' <summary>
    ''' Returns True when any detail amount, or failing that any total amount, lies outside the
    ''' range set below; True selects layer B or D.
    ''' </summary>
    Private Function IsShukushoLayer(ByVal ds As System.Data.DataSet) As Boolean
        ' Arguments are passed by position, so limitMinGaku lands in the callees' limitMaxVal and
        ' limitMaxGaku in limitMinVal. The effective test flags a value above 9,999,999 or below
        ' -999,999. Example: 10,000,000 trips 9,999,999 < value and -1,000,000 trips -999,999 >
        ' value, while 9,999,999 and -999,999 themselves pass.
        Dim limitMinGaku As Decimal = +9999999
        Dim limitMaxGaku As Decimal = -999999
        Dim tblb11x01x02 As New HtsB11x01x02Data
        Dim tblb11x01x02Meisai As New HtsB11x01x02MeisaiData

        ' Reads from ds after CheckDataSet has padded it, so row 0 of M_HtsB11x01x02 exists for
        ' the totals check.
        tblb11x01x02.Merge(ds.Tables("M_HtsB11x01x02"))
        tblb11x01x02Meisai.Merge(ds.Tables("M_HtsB11x01x02Meisai"))

        '明細桁数判定
        If IsmeisaiGakuLength(limitMinGaku, limitMaxGaku, tblb11x01x02Meisai) = False Then
            '合計桁数判定
            If IsTotalGakuLength(limitMinGaku, limitMaxGaku, tblb11x01x02.M_HtsB11x01x02(0)) = False Then
                ' Totals are checked only when every detail amount is in range; either kind of
                ' overflow alone is enough to return True.
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' 明細部　金額項目の桁数チェック
    ''' </summary>
    ''' <param name="limitMinVal">最小桁</param>
    ''' <param name="limitMaxVal">最大桁</param>
    ''' <param name="b11x01x02Meisai">帳票データセット</param>
    ''' <returns>Boolean型　True：桁オーバーして居る/False:桁を超えて居ない</returns>
    ''' <remarks>　この関数の中で定数を設定してはならない</remarks>
    Private Function IsmeisaiGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal b11x01x02Meisai As HtsB11x01x02MeisaiData) _
                    As Boolean
        ' Scans rows in order and returns True at the first of the nine amounts outside the range,
        ' so later fields and rows are not read. An empty detail table returns False.
        With b11x01x02Meisai
            For rowIdx As Integer = 0 To b11x01x02Meisai.M_HtsB11x01x02Meisai.Count - 1
                With .M_HtsB11x01x02Meisai(rowIdx)
                    '期末残高
                    If limitMaxVal < .KimatsuZandaka _
                        OrElse limitMinVal > .KimatsuZandaka Then
                        Return True
                    End If
                    '貸倒れ否認額
                    If limitMaxVal < .KashidaoreHininGaku _
                        OrElse limitMinVal > .KashidaoreHininGaku Then
                        Return True
                    End If
                    '貸倒れ見無し額
                    If limitMaxVal < .KashidaoreMinashiGaku _
                        OrElse limitMinVal > .KashidaoreMinashiGaku Then
                        Return True
                    End If
                    '個別売掛金・貸金額
                    If limitMaxVal < .KobetsuUrikakeGaku _
                        OrElse limitMinVal > .KobetsuUrikakeGaku Then
                        Return True
                    End If
                    '金銭債権残高額
                    If limitMaxVal < .KinsenSaikenGaku _
                        OrElse limitMinVal > .KinsenSaikenGaku Then
                        Return True
                    End If
                    '連結売掛金貸付金額
                    If limitMaxVal < .RenketsuUrikakeGaku _
                    OrElse limitMinVal > .RenketsuUrikakeGaku Then
                        Return True
                    End If
                    '期末一括金額
                    If limitMaxVal < .KimatsuIkkatsuGaku _
                    OrElse limitMinVal > .KimatsuIkkatsuGaku Then
                        Return True
                    End If
                    '再貸倒れ引額
                    If limitMaxVal < .SaikenHininGaku _
                    OrElse limitMinVal > .SaikenHininGaku Then
                        Return True
                    End If
                    '差引一括金額
                    If limitMaxVal < .SashihikiIkkatsuGaku _
                    OrElse limitMinVal > .SashihikiIkkatsuGaku Then
                        Return True
                    End If
                End With
            Next
        End With
        ' Reached only when every amount in every row lies within the limits inclusive, since a
        ' value equal to a limit trips neither comparison.
        Return False
    End Function
    ''' <summary>
    ''' 合計部　金額項目の桁数チェック
    ''' </summary>
    ''' <param name="limitMinVal">最小桁</param>
    ''' <param name="limitMaxVal">最大桁</param>
    ''' <param name="rowHtsB11x01x02">帳票データセット</param>
    ''' <returns>Boolean型　True：桁オーバーして居る/False:桁を超えて居ない</returns>
    ''' <remarks>　この関数の中で定数を設定してはならない</remarks>
    Private Function IsTotalGakuLength(ByVal limitMaxVal As Decimal, ByVal limitMinVal As Decimal, ByVal rowHtsB11x01x02 As HtsB11x01x02Data.M_HtsB11x01x02Row) _
                    As Boolean
        ' Applies the same nine-field range test to the total columns of the single header row,
        ' returning at the first total out of range.
        With rowHtsB11x01x02
            '期末残高
            If limitMaxVal < .KimatsuZandakaTotal _
                OrElse limitMinVal > .KimatsuZandakaTotal Then
                Return True
            End If
            '貸倒れ否認額    
            If limitMaxVal < .KashidaoreHininTotal _
                OrElse limitMinVal > .KashidaoreHininTotal Then
                Return True
            End If
            '貸倒れ見無し額   
            If limitMaxVal < .KashidaoreMinashiTotal _
                OrElse limitMinVal > .KashidaoreMinashiTotal Then
                Return True
            End If
            '売掛金貸付金額   
            If limitMaxVal < .KobetsuUrikakeSaikenTotal _
                OrElse limitMinVal > .KobetsuUrikakeSaikenTotal Then
                Return True
            End If
            '金銭債権残高額   
            If limitMaxVal < .KinsenSaikenTotal _
                OrElse limitMinVal > .KinsenSaikenTotal Then
                Return True
            End If
            '連結売掛金貸付金額
            If limitMaxVal < .RenketsuUrikakeTotal _
            OrElse limitMinVal > .RenketsuUrikakeTotal Then
                Return True
            End If
            '期末一括金額
            If limitMaxVal < .KimatsuIkkatsuTotal _
            OrElse limitMinVal > .KimatsuIkkatsuTotal Then
                Return True
            End If
            '再貸倒れ引額
            If limitMaxVal < .SaikenHininTotal _
            OrElse limitMinVal > .SaikenHininTotal Then
                Return True
            End If
            '差引一括金額
            If limitMaxVal < .SashihikiIkkatsuTotal _
            OrElse limitMinVal > .SashihikiIkkatsuTotal Then
                Return True
            End If
        End With
        Return False
    End Function

#End Region

    ''' <summary>
    ''' データセット編集
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        '宛先情報
        Dim common As New CmmKomonsakiInfoData
        ' Each source table is copied into its own typed data set. CheckDataSet has already given
        ' each table at least one row, which the row 0 reads in the editors rely on.
        common.Merge(info.Data.Tables("M_CmmKomonsakiInfo"))

        Dim htsbasic As New HtsBasicInfoData
        htsbasic.Merge(info.Data.Tables("M_HtsBasicInfo"))

        Dim b11x01x02 As New HtsB11x01x02Data
        b11x01x02.Merge(info.Data.Tables("M_HtsB11x01x02"))

        Dim b11x01x02Meisai As New HtsB11x01x02MeisaiData
        b11x01x02Meisai.Merge(info.Data.Tables("M_HtsB11x01x02Meisai"))

        ' Must run before the three editors below, because the header and detail editors branch on
        ' jyoken and nothing else sets it.
        jyoken = Me.getjyoken(b11x01x02, b11x01x02Meisai)

        'データの設定
        EditDataSetB11x01x02(Report, common, b11x01x02, htsbasic)

        '明細部の設定
        EditDataSetB11x01x02Meisai(Report, b11x01x02, b11x01x02Meisai)

        'フッター部の設定
        EditDataSetB11x01x02Footer(Report, b11x01x02, htsbasic)

        ' Only the local copies made above are disposed; the editors are finished with them at
        ' this point.
        common.Dispose()
        htsbasic.Dispose()
        b11x01x02.Dispose()
        b11x01x02Meisai.Dispose()

    End Sub
    ''' <summary>
    ''' Builds two 0/1 flags and maps the pair onto the four condition codes. All four pairs are
    ''' covered, so one of the Returns below always runs.
    ''' </summary>
    Private Function getjyoken(ByVal b11x01x02 As HtsB11x01x02Data, ByVal meisai As HtsB11x01x02MeisaiData) As jyokenkbn
        ' al stays True only if SaikenHininGaku is zero on every detail row; an empty detail table
        ' also leaves it True.
        Dim al As Boolean = True
        Dim kuri As Integer
        Dim ikkatsu As Integer

        For lCount As Integer = 0 To meisai.M_HtsB11x01x02Meisai.Count - 1
            With meisai.M_HtsB11x01x02Meisai(lCount)
                ' Stops at the first non-zero SaikenHininGaku, whether positive or negative.
                If 0 <> .SaikenHininGaku Then
                    al = False
                    Exit For
                End If
            End With
        Next
        With b11x01x02.M_HtsB11x01x02(0)
            ' kuri is 1 only when ShoriKbn is exactly "1"; any other value, including an empty
            ' string, gives 0.
            If .ShoriKbn = "1" Then
                kuri = 1
            Else
                kuri = 0
            End If
            ' ikkatsu needs an all-zero SaikenHininGaku column and a positive
            ' KimatsuIkkatsuTotalTo120331. A zero or negative total gives 0 even when al is True.
            If True = al AndAlso 0 < .KimatsuIkkatsuTotalTo120331 Then
                ikkatsu = 1
            Else
                ikkatsu = 0
            End If
        End With
        ' Example: ShoriKbn "1", all SaikenHininGaku at 0 and KimatsuIkkatsuTotalTo120331 = 500
        ' give kuri 1, ikkatsu 1 and jyoken4. The same data with ShoriKbn "0" gives jyoken2, and
        ' any non-zero SaikenHininGaku turns these into jyoken3 and jyoken1.
        If 0 = kuri AndAlso 0 = ikkatsu Then
            Return jyokenkbn.jyoken1
        End If
        If 0 = kuri AndAlso 1 = ikkatsu Then
            Return jyokenkbn.jyoken2
        End If
        If 1 = kuri AndAlso 0 = ikkatsu Then
            Return jyokenkbn.jyoken3
        End If
        If 1 = kuri AndAlso 1 = ikkatsu Then
            Return jyokenkbn.jyoken4
        End If
    End Function
#End Region

#Region "空白行追加処理"
    ''' <summary>
    ''' Makes sure each of the four tables in ds has at least one row. An empty table gets a new row
    ''' stamped with JimushoID and NaibuID from UserContext, with MeisaiID 0 for the detail table.
    ''' The padded tables are then merged back into ds.
    ''' </summary>
    Private Sub CheckDataSet(ByVal ds As System.Data.DataSet)
        '宛先情報
        Dim common As New CmmKomonsakiInfoData

        '基本情報
        Dim htsbasic As New HtsBasicInfoData

        '貸倒引当金勘定繰入額等の計算書   
        Dim b11x01x02 As New HtsB11x01x02Data

        '貸倒引当金勘定繰入額等の計算書   
        Dim b11x01x02Meisai As New HtsB11x01x02MeisaiData

        ' The rows are copied into the typed sets, so the padding below is done on the copies and
        ' reaches ds only through the Merge calls at the end.
        common.Merge(ds.Tables("M_CmmKomonsakiInfo"))
        htsbasic.Merge(ds.Tables("M_HtsBasicInfo"))
        b11x01x02.Merge(ds.Tables("M_HtsB11x01x02"))
        b11x01x02Meisai.Merge(ds.Tables("M_HtsB11x01x02Meisai"))

        '宛先情報
        If 0 = common.M_CmmKomonsakiInfo.Count Then
            Dim commonrow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
            commonrow = common.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
            commonrow.JimushoID = UserContext.JimushoID
            commonrow.NaibuID = UserContext.Komonsaki.NaibuID
            common.M_CmmKomonsakiInfo.AddM_CmmKomonsakiInfoRow(commonrow)
        End If

        '基本情報
        If 0 = htsbasic.M_HtsBasicInfo.Count Then
            Dim htsbasicrow As HtsBasicInfoData.M_HtsBasicInfoRow
            htsbasicrow = htsbasic.M_HtsBasicInfo.NewM_HtsBasicInfoRow
            htsbasicrow.JimushoID = UserContext.JimushoID
            htsbasicrow.NaibuID = UserContext.Komonsaki.NaibuID
            htsbasic.M_HtsBasicInfo.AddM_HtsBasicInfoRow(htsbasicrow)
        End If

        '貸倒引当金勘定繰入額等の計算書   
        If 0 = b11x01x02.M_HtsB11x01x02.Count Then
            Dim b11x01x02Row As HtsB11x01x02Data.M_HtsB11x01x02Row
            b11x01x02Row = b11x01x02.M_HtsB11x01x02.NewM_HtsB11x01x02Row
            b11x01x02Row.JimushoID = UserContext.JimushoID
            b11x01x02Row.NaibuID = UserContext.Komonsaki.NaibuID
            b11x01x02.M_HtsB11x01x02.AddM_HtsB11x01x02Row(b11x01x02Row)
        End If

        '貸倒引当金勘定繰入額等の計算書   
        If 0 = b11x01x02Meisai.M_HtsB11x01x02Meisai.Count Then
            Dim b11x01x02MeisaiRow As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow
            b11x01x02MeisaiRow = b11x01x02Meisai.M_HtsB11x01x02Meisai.NewM_HtsB11x01x02MeisaiRow
            b11x01x02MeisaiRow.JimushoID = UserContext.JimushoID
            b11x01x02MeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID
            b11x01x02MeisaiRow.MeisaiID = 0
            b11x01x02Meisai.M_HtsB11x01x02Meisai.AddM_HtsB11x01x02MeisaiRow(b11x01x02MeisaiRow)
        End If

        ' Merging back is what makes the placeholder rows visible to IsShukushoLayer and
        ' EditDataSet, which read info.Data after this method returns.
        ds.Merge(common.M_CmmKomonsakiInfo)
        ds.Merge(htsbasic.M_HtsBasicInfo)
        ds.Merge(b11x01x02.M_HtsB11x01x02)
        ds.Merge(b11x01x02Meisai.M_HtsB11x01x02Meisai)

        common.Dispose()
        htsbasic.Dispose()
        b11x01x02.Dispose()
        b11x01x02Meisai.Dispose()

    End Sub
#End Region

#Region "各パーツへのデータセット処理"

#Region "B11x01x02:ヘッダー,フッター部"
    ''' <summary>
    ''' ヘッダー,フッター部の設定
    ''' </summary>
    ''' <param name="common">宛先情報</param>
    ''' <param name="b11x01x02"></param>
    ''' <remarks></remarks>
    Private Sub EditDataSetB11x01x02(ByVal report As EngineBase, ByVal common As CmmKomonsakiInfoData, _
                                      ByVal b11x01x02 As HtsB11x01x02Data, ByVal htsBasic As HtsBasicInfoData)
        '//========================================================================================
        '// ヘッダー部
        '//========================================================================================
        '事業年度
        ReportText(report, "WR-B000-000-ZGYO-ZI", HtsReportCommon.CreateDateString(UserContext.Komonsaki.FromJigyoNendo, False, False))
        ' Both ends of the business year and the company name come from UserContext, not from the
        ' tables passed in.
        ReportText(report, "WR-B000-000-ZGYO-IT", HtsReportCommon.CreateDateString(UserContext.Komonsaki.ToJigyoNendo, False, False))

        '法人名
        ReportText(report, "WA-B000-000-H-MEI", UserContext.Komonsaki.Name)

        '//========================================================================================
        '// B11x01x02部
        '//========================================================================================
        With b11x01x02.M_HtsB11x01x02(0)
            ' Codes jyoken1 and jyoken2 (kuri 0) fill cells 04 and RITU-05. Codes jyoken3 and
            ' jyoken4 (kuri 1) fill RITU-03 and 09 to 20 instead, so each run leaves the other
            ' group unwritten.
            If jyoken = jyokenkbn.jyoken1 OrElse _
                jyoken = jyokenkbn.jyoken2 Then
                ReportText(report, "WA-B111-012-04", HtsReportCommon.NRSetFormat(.NKojogoKimatsuIkkatsuChoboTotal, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B111-012-RITU-05", HtsReportCommon.NRSetFormat(.NHoteiKuriireRitsu, "###0.0", 6, False))
            Else
                ReportText(report, "WA-B111-012-RITU-03", HtsReportCommon.NRSetFormat(.NKuriireKashidaoreJissekiRitsu, "0.0000", 6, False))
                ReportText(report, "WA-B111-012-09", HtsReportCommon.NRSetFormat(.NBefore3YearsKimatsuIkkatsuChoboTotal, "#,###,###,###,###", 19, False))
                ReportText(report, "WA-B111-012-10", HtsReportCommon.NRSetFormat(.NBefore3YearsKimatsuIkkatsuChoboNenwari, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B111-012-11", HtsReportCommon.NRSetFormat(.Before3YearsKashidaoreSonshitsuI, "#,###,###,###,###", 19, False))
                ReportText(report, "WA-B111-012-12", HtsReportCommon.NRSetFormat(.NBefore3YearsKashidaoreSonshitsuRo, "#,###,###,###,###", 19, False))
                ReportText(report, "WA-B111-012-14", HtsReportCommon.NRSetFormat(.NBefore3YearsKashidaoreSonshitsuNi, "#,###,###,###,###", 19, False))
                ReportText(report, "WA-B111-012-18", HtsReportCommon.NRSetFormat(.NBefore3YearsKashidaoreSonshitsuTotal, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B111-012-19", HtsReportCommon.NRSetFormat(.NBefore3YearsKashidaoreSonshitsuTsukiwari, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B111-012-RITU-20", HtsReportCommon.NRSetFormat(.NKashidaoreJissekiRitsu, "0.0000", 6, False))
            End If

            ' Only jyoken2 and jyoken4, the codes with the ikkatsu flag set, fill cells 29 to 32.
            If jyoken <> jyokenkbn.jyoken1 AndAlso _
                jyoken <> jyokenkbn.jyoken3 Then

                ' The string literal binds to the Object overload of ReportText, so this writes an
                ' empty value to objects named "", "-S", "-M" and "-S-M".
                ReportText(report, "", "")
                ReportText(report, "WA-B111-012-29", HtsReportCommon.NRSetFormat(.NKimatsuIkkatsuTotalTo120331, "#,###,###,###,###", 19, True))
                ReportText(report, "WA-B111-012-30", HtsReportCommon.NRSetFormat(.NSaikenKojoTotalTo120331, "#,###,###,###,##", 19, True))

                ' Used as a flag. It is 0 when both KimatsuIkkatsuTotalTo120331 and
                ' SaikenKojoTotalTo120331 are zero or negative, and 1 otherwise. With 1 the rate
                ' and total keep a zero placeholder at the end of the format. Example: totals of 0
                ' and 300 give 1.
                Dim iSaikenKojoTotal As Integer
                If 0 >= .KimatsuIkkatsuTotalTo120331 AndAlso 0 >= .SaikenKojoTotalTo120331 Then
                    iSaikenKojoTotal = 0
                Else
                    iSaikenKojoTotal = 1
                End If
                ReportText(report, "WA-B111-012-RITU-31", HtsReportCommon.NRSetFormat(.NSaikenKojoRate, GetFormatStyle(0 <> iSaikenKojoTotal, "0.000"), 5, True))
                ReportText(report, "WA-B111-012-32", HtsReportCommon.NRSetFormat(.NSaikenKojoTotal, GetFormatStyle(0 <> iSaikenKojoTotal, "#,###,###,###,###"), 19, True))

            End If

            ReportText(report, "WA-B111-012-01", HtsReportCommon.NRSetFormat(.NToukiKuriireGaku, "#,###,###,###,###", 19, False))
            ReportText(report, "WA-B111-012-02", HtsReportCommon.NRSetFormat(.NKimatsuIkkatsuChoboTotal, "#,###,###,###,###", 19, True))

            '繰入限度額計算
            ReportText(report, "WA-B111-012-06", HtsReportCommon.NRSetFormat(.NKuriireLimitGaku, "#,###,###,###,###", 19, False))
            ' The excess amount keeps its trailing zero placeholder only when ToukiKuriireGaku is
            ' positive.
            ReportText(report, "WA-B111-012-08", HtsReportCommon.NRSetFormat(.NKuriireLimitChokaGaku, _
                                    GetFormatStyle(0 < .ToukiKuriireGaku, "#,###,###,###,###"), 19, True))

            '期末残高等
            ReportText(report, "WA-B111-012-21-G", HtsReportCommon.NRSetFormat(.NKimatsuZandakaTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B111-012-22-G", HtsReportCommon.NRSetFormat(.NKashidaoreHininTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B111-012-23-G", HtsReportCommon.NRSetFormat(.NKashidaoreMinashiTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "WA-B111-012-24-G", HtsReportCommon.NRSetFormat(.NKobetsuUrikakeSaikenTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "KinsenSaikenTotal", HtsReportCommon.NRSetFormat(.NKinsenSaikenTotal, "#,###,###,###,###", 19, True))
            ReportText(report, "RenketsuUrikakeTotal", HtsReportCommon.NRSetFormat(.NRenketsuUrikakeTotal, "#,###,###,###,###", 19, True))
            ' al and tomei both test KimatsuZandakaTotal > 0; each decides whether cell 26-G or
            ' 28-G keeps a zero placeholder at the end of its format.
            Dim al As Boolean
            Dim tomei As Boolean
            al = 0 < .KimatsuZandakaTotal
            ReportText(report, "WA-B111-012-26-G", HtsReportCommon.NRSetFormat(.NKimatsuIkkatsuTotal, GetFormatStyle(al, "#,###,###,###,###"), 19, True))
            ReportText(report, "WA-B111-012-27-G", HtsReportCommon.NRSetFormat(.NSaikenHininTotal, "#,###,###,###,###", 19, True))
            tomei = 0 < .KimatsuZandakaTotal
            ReportText(report, "WA-B111-012-28-G", HtsReportCommon.NRSetFormat(.NSashihikiIkkatsuTotal, GetFormatStyle(tomei, "#,###,###,###,###"), 19, True))
        End With

        ' With Etax set, the bare DEN-TEKIYONENDO object is also written here; the footer editor
        ' writes the same text to it and its variants on every run.
        If MR.Instance.Etax Then
            report.Text("DEN-TEKIYONENDO", "令七・四・一")
        End If

    End Sub
#End Region

#Region "B11x01x02Meisai:明細部"

    ''' <summary>
    ''' Writes each printable detail row into the next numbered slot. ocnt counts only rows that
    ''' pass outputkbn, so skipped rows leave no gaps. Example: if rows 0 and 2 pass and row 1 does
    ''' not, row 0 fills the (01) cells and row 2 fills the (02) cells.
    ''' </summary>
    Private Sub EditDataSetB11x01x02Meisai(ByVal report As EngineBase, ByVal b11x01x02 As HtsB11x01x02Data, ByVal b11x01x02Meisai As HtsB11x01x02MeisaiData)
        Dim ocnt As Integer = 0
        For lCount As Integer = 0 To b11x01x02Meisai.M_HtsB11x01x02Meisai.Count - 1
            With b11x01x02Meisai.M_HtsB11x01x02Meisai(lCount)
                If outputkbn(b11x01x02Meisai.M_HtsB11x01x02Meisai(lCount)) Then
                    Dim al As Boolean
                    Dim tomei As Boolean
                    ' Zero placeholders for cells 26 and 28 depend on this row's own
                    ' KimatsuZandaka, unlike the -G total cells, which use KimatsuZandakaTotal.
                    al = 0 < .KimatsuZandaka
                    ' Per-row cells 27 and 28 are filled only for jyoken1 and jyoken3, the codes
                    ' without the ikkatsu flag.
                    If jyoken = jyokenkbn.jyoken1 OrElse _
                        jyoken = jyokenkbn.jyoken3 Then

                        ' ToString("00") pads the slot number to two digits, giving names such as
                        ' WA-B111-012-27(01).
                        ReportText(report, "WA-B111-012-27(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NSaikenHininGaku, "#,###,###,###,###", 19, True))
                        tomei = 0 < .KimatsuZandaka
                        ReportText(report, "WA-B111-012-28(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NSashihikiIkkatsuGaku, GetFormatStyle(tomei, "#,###,###,###,###"), 19, True))
                    Else
                        ReportText(report, "", "")
                    End If

                    ReportText(report, "WA-B111-012-KAMOKU(" & (ocnt + 1).ToString("00") & ")", .NKamokuName)
                    ReportText(report, "WA-B111-012-21(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKimatsuZandaka, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B111-012-22(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKashidaoreHininGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B111-012-23(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKashidaoreMinashiGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B111-012-24(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKobetsuUrikakeGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "KinsenSaikenGaku(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKinsenSaikenGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "RenketsuUrikakeGaku(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NRenketsuUrikakeGaku, "#,###,###,###,###", 19, True))
                    ReportText(report, "WA-B111-012-26(" & (ocnt + 1).ToString("00") & ")", HtsReportCommon.NRSetFormat(.NKimatsuIkkatsuGaku, GetFormatStyle(al, "#,###,###,###,###"), 19, True))
                    ' Advanced only after a row has been written, so slot numbers run without gaps
                    ' from 01.
                    ocnt += 1
                End If
            End With
        Next lCount
    End Sub
#End Region

#Region "B11x01x02Footer:フッター部"
    ''' <summary>
    ''' フッター計算書設定値
    ''' </summary>
    ''' <param name="b11x01x02"></param>
    ''' <remarks></remarks>
    Private Sub EditDataSetB11x01x02Footer(ByVal report As EngineBase, ByVal b11x01x02 As HtsB11x01x02Data, ByVal htsBasic As HtsBasicInfoData)

        ' Row 0 of htsBasic exists because of CheckDataSet. DEN-TEKIYONENDO and its variants are
        ' written here whatever the Etax setting.
        With htsBasic.M_HtsBasicInfo(0)
            ReportText(report, "DEN-TEKIYONENDO", "令七・四・一")

            ' Each pair of lines is shown or hidden together: the left pair follows
            ' KuriirePrintDelLineKbnLeft and the right pair follows KuriirePrintDelLineKbnRight.
            report.Visible("WA-Line-6-1-O", b11x01x02.M_HtsB11x01x02(0).KuriirePrintDelLineKbnLeft)
            report.Visible("WA-Line-6-1-U", b11x01x02.M_HtsB11x01x02(0).KuriirePrintDelLineKbnLeft)

            report.Visible("WA-Line-6-2-O", b11x01x02.M_HtsB11x01x02(0).KuriirePrintDelLineKbnRight)
            report.Visible("WA-Line-6-2-U", b11x01x02.M_HtsB11x01x02(0).KuriirePrintDelLineKbnRight)
        End With
    End Sub
#End Region

#Region "処理関数"
    ''' <summary>
    ''' Repeats the value on the base object name and on its -S, -M and -S-M variants, so all four
    ''' copies of a cell always carry the same value.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal value As Object)
        report.Text(objname, value)
        report.Text(objname & "-S", value)
        report.Text(objname & "-M", value)
        report.Text(objname & "-S-M", value)
    End Sub
    ''' <summary>
    ''' Sets visibility on the same four names. Overload resolution picks this version only for a
    ''' Boolean argument; string and numeric values widen to Object and go to the overload above.
    ''' </summary>
    Private Sub ReportText(ByVal report As EngineBase, ByVal objname As String, ByVal flag As Boolean)
        report.Visible(objname, flag)
        report.Visible(objname & "-S", flag)
        report.Visible(objname & "-M", flag)
        report.Visible(objname & "-S-M", flag)
    End Sub

    ''' <summary>
    ''' Replaces the last character of the format with "0" when a zero must show and with "#"
    ''' otherwise. Example: "#,###,###,###,###" becomes "#,###,###,###,##0" or stays unchanged, and
    ''' "0.000" stays "0.000" or becomes "0.00#". formatstring must be non-empty, because
    ''' Substring(0, Length - 1) throws on an empty string.
    ''' </summary>
    Private Function GetFormatStyle(ByVal isZeroVisible As Boolean, ByVal formatstring As String) As String
        Dim attr As String
        If isZeroVisible Then
            attr = formatstring.Substring(0, formatstring.Length - 1) & "0"
        Else
            attr = formatstring.Substring(0, formatstring.Length - 1) & "#"
        End If
        Return attr
    End Function

    ''' <summary>
    ''' 出力可否を調査する処理
    ''' </summary>
    ''' <param name="b11x01x02Meisai">行情報</param>
    ''' <returns>出力可:True / 出力否:False</returns>
    ''' <remarks></remarks>
    Private Function outputkbn(ByVal b11x01x02Meisai As HtsB11x01x02MeisaiData.M_HtsB11x01x02MeisaiRow) As Boolean
        '初期値
        Dim isOutput As Boolean = False

        ' A row is printed when any of the nine amounts is non-zero or KamokuName has non-space
        ' text. A named row with all amounts at zero still prints, while an unnamed all-zero row
        ' does not.
        With b11x01x02Meisai

            ' The empty Then branch leaves isOutput False only when all nine amounts are exactly
            ' zero.
            If 0 = .KimatsuZandaka AndAlso _
            0 = .KashidaoreHininGaku AndAlso _
            0 = .KashidaoreMinashiGaku AndAlso _
            0 = .KobetsuUrikakeGaku AndAlso _
            0 = .KinsenSaikenGaku AndAlso _
            0 = .RenketsuUrikakeGaku AndAlso _
            0 = .KimatsuIkkatsuGaku AndAlso _
            0 = .SaikenHininGaku AndAlso _
            0 = .SashihikiIkkatsuGaku Then
            Else
                isOutput = True
            End If

            ' Trim makes a name made only of spaces count as blank.
            If .KamokuName.Trim().Length <> 0 Then
                isOutput = True
            End If

        End With

        '戻り値の設定
        Return isOutput

    End Function

#End Region

#End Region

End Class
End Namespace
