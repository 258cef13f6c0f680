' Recalculates this form's figures by sending the current screen input to the HtsC06x05x02x02
' calculation gateway and redisplaying the result. Both methods follow the same order: GetData
' fills ShinkokushoInputData from the controls, CalcBeppyo computes from it, SetCalcData merges
' the returned DataSet back, and SetData(False) refreshes the screen. Only the first method checks
' whether any numeric field was modified before running.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsC06x05x02x02
    Inherits frmHtsTreePageBase

#Region "コントロール宣言"

#End Region

#Region "フィールド"

    ''' <summary>
    ''' 事業年度区分様式
    ''' </summary>
    Private Structure strJigyoYoshikiKbn
        ''' <summary>事業年度行の行番号</summary>
        Public editRow As Integer
    End Structure

#End Region

#Region "コントロール設定処理"

#Region "数値フィールド値変更処理"

    ''' <summary>
    ''' 数値フィールド値変更処理
    ''' </summary>
    ''' <remarks>計算処理をします。</remarks>
    Private Sub CalcBeppyoHtsC06x05x02x02()

        ' コントロールが変更されていない場合は、再計算は行わない
        If _
            Me.txtForeignHoshuKyuyoGaku.Modified = False AndAlso
            Me.txtForeignJunShiharaiRishiGaku.Modified = False AndAlso
            Me.txtForeignJunShiharaiChinshakuGaku.Modified = False AndAlso
            Me.txtSanteiHoshuKyuyoGaku.Modified = False AndAlso
            Me.txtSanteiJunShiharaiRishiGaku.Modified = False AndAlso
            Me.txtSanteiJunShiharaiChinshakuGaku.Modified = False AndAlso
            Me.txtHikazeiRingyoHoshuKyuyoGaku.Modified = False AndAlso
            Me.txtHikazeiRingyoJunShiharaiRishiGaku.Modified = False AndAlso
            Me.txtHikazeiRingyoShiharaiChinshakuGaku.Modified = False AndAlso
            Me.txtHikazeiKobutsuHoshuKyuyoGaku.Modified = False AndAlso
            Me.txtHikazeiKobutsujunShiharaiRishiGaku.Modified = False AndAlso
            Me.txtHikazeiKobutsuJunShiharaiChinshakuGaku.Modified = False AndAlso
            Me.txtSeisanShunyuGaku.Modified = False AndAlso
            Me.txtKazeiStandardKobutsuGaku.Modified = False AndAlso
            Me.txtHikazeiNogyoHoshuKyuyoGaku.Modified = False AndAlso
            Me.txtHikazeiNogyoJunShiharaiRishiGaku.Modified = False AndAlso
            Me.txtHikazeiNogyoJunShiharaiChinshakuGaku.Modified = False AndAlso
            Me.txtForeignKimatsuJugyosha.Modified = False AndAlso
            Me.txtForeignKimatsuJugyoshaTotal.Modified = False _
        Then
            ' Exits only when all 19 listed boxes report Modified False, so a change to any one of
            ' them triggers recalculation. Controls missing from this list never trigger it
            ' through this method.
            Exit Sub
        End If

        'サービス呼び出し
        Dim acgw As New HtsC06x05x02x02CalcLogicGW
        ' This empty DataSet is replaced by the gateway's return value a few lines below.
        Dim ds As New DataSet
        'HTS専用関数。移送元画面から、現在入力コントロールのデータを入力情報にセットすることで、データがない場合にNothing参照を発生させない。
        GetData()
        ' GetData must run before this line so the converted input reflects the values now on
        ' screen.
        ds = acgw.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        'HTS専用関数。別表計算結果をDBデータ形式に取り込む。
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        '取得データを画面にセット
        SetData(False)
        'リリース
        ds.Dispose()
        ' Setting the variables to Nothing only drops these local references.
        ds = Nothing
        acgw = Nothing

    End Sub

    ''' <summary>
    ''' 数値フィールド値変更処理
    ''' </summary>
    ''' <remarks>計算処理をします。</remarks>
    Private Sub CalcBeppyoRadioHtsC06x05x02x02()
        'サービス呼び出し
        Dim acgw As New HtsC06x05x02x02CalcLogicGW
        ' Unlike the method above, this one has no Modified check and recalculates on every call.
        Dim ds As New DataSet
        'HTS専用関数。移送元画面から、現在入力コントロールのデータを入力情報にセットすることで、データがない場合にNothing参照を発生させない。
        GetData()
        ' The order is the same as above: GetData, then CalcBeppyo, then SetCalcData, then
        ' SetData.
        ds = acgw.CalcBeppyo(UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))
        'HTS専用関数。別表計算結果をDBデータ形式に取り込む。
        HtsCommon.SetCalcData(ds, ShinkokushoInputData)
        '取得データを画面にセット
        SetData(False)
        'リリース
        ds.Dispose()
        ds = Nothing
        acgw = Nothing

    End Sub

#End Region

#End Region

End Class
