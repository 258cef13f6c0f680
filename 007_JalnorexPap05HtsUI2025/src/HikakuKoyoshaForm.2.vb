' Saves this tree page by collecting the entered data and then recalculating amounts, reporting
' any exception in a message box instead of letting it propagate.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports Jalnorex.Pap05.Framework.Common.Business
Imports Jalnorex.Pap05.Framework.Common.Presentation
Imports Jalnorex.Pap05.Framework.Common.Utility
Imports Jalnorex.Pap05.Framework.Library.Business
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsB06x24f1
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ''' <summary>
    ''' Views the base HtsData as the input-data type; CType throws if HtsData holds another type.
    ''' </summary>
    Private ReadOnly Property ShinkokushoInputData As HtsShinkokushoInputData
        Get
            Return CType(Me.HtsData, HtsShinkokushoInputData)
        End Get
    End Property
    Protected Overrides Function PageSave() As Boolean

        Try
            ' GetData runs first, so an exception there skips the amount calculation.
            GetData()
            '保存時は金額計算を行う
            CalcControl()
        Catch ex As Exception
            ' The message text is built from both the caught exception's message and the exception
            ' itself.
            UIUtil.ShowErrorMessage(HtsCommon.GetErrorMessage(ex.Message, ex), MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

End Class
