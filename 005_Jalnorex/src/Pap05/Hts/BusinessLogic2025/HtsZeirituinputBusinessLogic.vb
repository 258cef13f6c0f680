' Gets result data for a user context by handing the context to a data-access object and returning
' its result unchanged.
Imports Jalnorex.Pap05.Framework.BusinessLogic

Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Hts.Data2025

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersion("1.0.0")> Public Class HtsZeirituinputBusinessLogic
        Inherits BusinessLogicBase

        Public Function GetData(ByVal userContext As UserContextData) As HtsZeirituinputResultData

            ' Each call creates a fresh data-access object, so calls share no state.
            Dim dac As New HtsZeirituinputDac
            Return dac.SelectData(userContext)

        End Function

    End Class
End Namespace
