' This code keeps the payment detail page in step with a server-side calculation gateway and
' builds indexed lookups for its numbered detail controls. When any of the twenty rent or receipt
' amount editors is validated, the screen is read into ShinkokushoInputData, converted to a
' DataSet and sent to the gateway. The result is merged back with HtsCommon.SetCalcData and
' redrawn with SetData. The editors' Modified flags gate this round trip and are reset once it
' completes. CalcControlHtsC06x05x05 makes the same gateway round trip through CalcControl, but it
' neither reads the screen first nor redraws it afterwards.
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.Input
Imports Microsoft.Office.Interop
Imports Jalnorex.Pap05.Common2.UI
Imports Jalnorex.Pap05.Common2.Data

Partial Public Class frmHtsC06x05x05
    Inherits frmHtsTreePageBase

#Region "プロパティ"
    ''' <summary>
    ''' The control name is built with the "0#" format from a zero-based index, so index 0 finds
    ''' "txtKariAdr01" and index 9 finds "txtKariAdr10". The search under DetailPanel runs on every
    ''' access, and nothing is cached.
    ''' </summary>
    Private ReadOnly Property txtKariAdr(ByVal index As Integer) As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Get
            Return _
                CType(Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(Me.DetailPanel, "txtKariAdr" & (index + 1).ToString("0#")), _
                      Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox)
        End Get
    End Property
    ''' <summary>
    ''' This uses the same naming scheme as txtKariAdr, so index 4 resolves to "txtUketoriKin05".
    ''' </summary>
    Private ReadOnly Property txtUketoriKin(ByVal index As Integer) As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Get
            Return _
                CType(Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(Me.DetailPanel, "txtUketoriKin" & (index + 1).ToString("0#")), _
                      Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor)
        End Get
    End Property
    ''' <summary>
    ''' This uses the same naming scheme again, so index 9 resolves to "txtUketoriBiko10".
    ''' </summary>
    Private ReadOnly Property txtUketoriBiko(ByVal index As Integer) As Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox
        Get
            Return _
                CType(Jalnorex.Pap05.Framework.UI.UIUtil.FindControl(Me.DetailPanel, "txtUketoriBiko" & (index + 1).ToString("0#")), _
                      Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox)
        End Get
    End Property

#End Region

#Region "コントロール制御"

    ''' <summary>
    ''' The gateway works only on the in-memory ShinkokushoInputData. Values still in controls are
    ''' not read, and the results are not shown until something else calls SetData.
    ''' </summary>
    Private Sub CalcControlHtsC06x05x05()

        Dim gw As Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsC06x05x05CalcLogicGW
        Dim ds As DataSet

        gw = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsC06x05x05CalcLogicGW
        ds = New DataSet
        ' The empty DataSet created above is replaced by the gateway's result. That result is what
        ' gets disposed below.
        ds = gw.CalcControl(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        ds.Dispose()
        ds = Nothing
        gw = Nothing

    End Sub

#End Region

#Region "再計算"
    ''' <summary>
    ''' This single handler serves all twenty amount editors. It never sets e.Cancel, so validation
    ''' never keeps focus in the field. Whether any work happens is decided by the Modified check in
    ''' CalcBeppyoHtsC06x05x05.
    ''' </summary>
    Private Sub txtTotalKingaku_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
            txtShiharaiChinshaku01.Validating, _
            txtShiharaiChinshaku02.Validating, _
            txtShiharaiChinshaku03.Validating, _
            txtShiharaiChinshaku04.Validating, _
            txtShiharaiChinshaku05.Validating, _
            txtShiharaiChinshaku06.Validating, _
            txtShiharaiChinshaku07.Validating, _
            txtShiharaiChinshaku08.Validating, _
            txtShiharaiChinshaku09.Validating, _
            txtShiharaiChinshaku10.Validating, _
            txtUketoriKin01.Validating, _
            txtUketoriKin02.Validating, _
            txtUketoriKin03.Validating, _
            txtUketoriKin04.Validating, _
            txtUketoriKin05.Validating, _
            txtUketoriKin06.Validating, _
            txtUketoriKin07.Validating, _
            txtUketoriKin08.Validating, _
            txtUketoriKin09.Validating, _
            txtUketoriKin10.Validating

        Call CalcBeppyoHtsC06x05x05()

    End Sub

    ''' <summary>
    ''' 明細の計算
    ''' </summary>
    Private Sub CalcBeppyoHtsC06x05x05()

        Dim gw As Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsC06x05x05CalcLogicGW
        Dim ds As DataSet

        ' The gateway call is skipped when no amount editor has changed since the last
        ' recalculation. For example, tabbing through an untouched field costs nothing.
        If Not (txtShiharaiChinshaku01.Modified OrElse _
                txtShiharaiChinshaku02.Modified OrElse _
                txtShiharaiChinshaku03.Modified OrElse _
                txtShiharaiChinshaku04.Modified OrElse _
                txtShiharaiChinshaku05.Modified OrElse _
                txtShiharaiChinshaku06.Modified OrElse _
                txtShiharaiChinshaku07.Modified OrElse _
                txtShiharaiChinshaku08.Modified OrElse _
                txtShiharaiChinshaku09.Modified OrElse _
                txtShiharaiChinshaku10.Modified OrElse _
                txtUketoriKin01.Modified OrElse _
                txtUketoriKin02.Modified OrElse _
                txtUketoriKin03.Modified OrElse _
                txtUketoriKin04.Modified OrElse _
                txtUketoriKin05.Modified OrElse _
                txtUketoriKin06.Modified OrElse _
                txtUketoriKin07.Modified OrElse _
                txtUketoriKin08.Modified OrElse _
                txtUketoriKin09.Modified OrElse _
                txtUketoriKin10.Modified) Then
            Exit Sub
        End If
        gw = New Jalnorex.Pap05.Hts.UI.ServiceGateway2025.HtsC06x05x05CalcLogicGW
        ds = New DataSet
        ' GetData must run before the conversion so that the gateway receives the values just
        ' typed. Without it, the previous figures would be recalculated.
        Me.GetData()

        ds = gw.CalcBeppyo(Me.UserContext, HtsCommon.ToDataSetShinkokushoData(ShinkokushoInputData))

        HtsCommon.SetCalcData(ds, ShinkokushoInputData)

        ' SetData runs after SetCalcData so the controls show the merged results, not the
        ' pre-calculation values.
        Me.SetData()
        ds.Dispose()
        ds = Nothing
        gw = Nothing

        '再計算フラグクリア
        Me.txtShiharaiChinshaku01.Modified = False
        ' These twenty resets run only after SetData returns. If the gateway or the merge throws,
        ' the flags stay set and the next Validating event retries the recalculation.
        Me.txtShiharaiChinshaku02.Modified = False
        Me.txtShiharaiChinshaku03.Modified = False
        Me.txtShiharaiChinshaku04.Modified = False
        Me.txtShiharaiChinshaku05.Modified = False
        Me.txtShiharaiChinshaku06.Modified = False
        Me.txtShiharaiChinshaku07.Modified = False
        Me.txtShiharaiChinshaku08.Modified = False
        Me.txtShiharaiChinshaku09.Modified = False
        Me.txtShiharaiChinshaku10.Modified = False
        Me.txtUketoriKin01.Modified = False
        Me.txtUketoriKin02.Modified = False
        Me.txtUketoriKin03.Modified = False
        Me.txtUketoriKin04.Modified = False
        Me.txtUketoriKin05.Modified = False
        Me.txtUketoriKin06.Modified = False
        Me.txtUketoriKin07.Modified = False
        Me.txtUketoriKin08.Modified = False
        Me.txtUketoriKin09.Modified = False
        Me.txtUketoriKin10.Modified = False

    End Sub

#End Region

#Region " 構造体 "

    ''' <summary>
    ''' This is a value type, so each copy carries its own editRow, and changing a copy leaves the
    ''' original unchanged.
    ''' </summary>
    Private Structure strJigyoYoshikiKbn

        '追加行Index
        Public editRow As Integer

    End Structure

#End Region

End Class
