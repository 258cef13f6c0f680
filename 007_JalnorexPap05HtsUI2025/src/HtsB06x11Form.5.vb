' Recalculates through CalcBeppyo whenever any of the twelve txtChoseiJigyoNendo From or To boxes
' finishes validation, and reports any exception in a message box instead of letting it escape the
' event.
Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.SystemInformation
Imports Jalnorex.Pap05.Framework.Library.Util
Imports Jalnorex.Pap05.Framework.Library.Text
Imports Jalnorex.Pap05.Framework.Library.Base
Imports Jalnorex.Pap05.Framework.Library.Security
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Framework.Report.Base
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway


Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

#Region "イベント"
    ''' <summary>
    ''' One handler serves all six From boxes and ignores sender, so leaving any of them runs the
    ''' same full CalcBeppyo with no arguments.
    ''' </summary>
    Private Sub txtChoseiJigyoNendoFrom_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiJigyoNendo1From.Validated, txtChoseiJigyoNendo2From.Validated, _
        txtChoseiJigyoNendo3From.Validated, txtChoseiJigyoNendo4From.Validated, txtChoseiJigyoNendo5From.Validated, _
        txtChoseiJigyoNendo6From.Validated

        Try
            CalcBeppyo()

        Catch ex As Exception
            ' The error is caught here, so a failing CalcBeppyo only shows an OK-only message box
            ' with a hand icon and validation continues.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' This matches the From handler for the six To boxes, so editing either end of any range gives
    ''' the same recalculation.
    ''' </summary>
    Private Sub txtChoseiJigyoNendoTo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChoseiJigyoNendo1To.Validated, txtChoseiJigyoNendo2To.Validated, _
            txtChoseiJigyoNendo3To.Validated, txtChoseiJigyoNendo4To.Validated, txtChoseiJigyoNendo5To.Validated, _
            txtChoseiJigyoNendo6To.Validated

        Try
            CalcBeppyo()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

End Class
