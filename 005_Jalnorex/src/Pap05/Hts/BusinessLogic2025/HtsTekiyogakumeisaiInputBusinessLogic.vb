' Reads and writes this input data for a user context by handing each call to a new
' HtsTekiyogakumeisaiInputDac; GetData returns whatever SelectData yields, and SetData passes the
' data unchanged to WriteData.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Namespace Pap05.Hts.BusinessLogic2025
<Framework.Library.Attribute.ClassVersionAttribute("1.5.0")> _
Public Class HtsTekiyogakumeisaiInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' GetData クラスのコメント	40.備考欄FD
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As HtsShinkokushoInputData

        Dim dac As New HtsTekiyogakumeisaiInputDac
        Return dac.SelectData(userContext)

    End Function
    ''' <summary>
    ''' SetData クラスのコメント	40.備考欄FD
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As HtsShinkokushoInputData)

        ' Nothing is checked or returned here, so any failure from WriteData reaches the caller.
        Dim dac As New HtsTekiyogakumeisaiInputDac
        dac.WriteData(userContext, resultData)

    End Sub

End Class
End Namespace
