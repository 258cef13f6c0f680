' Passes word-processor input data for the user context straight through to
' HtsWordProcessorInputDac for reading and saving. A new data-access object is created on every
' call, so no state is kept between calls.
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Message
Imports Jalnorex.Pap05.Framework.Library



Namespace Pap05.Hts.BusinessLogic2025
    Public Class HtsWordProcessorInputBusinessLogic

        Public Function GetData(ByVal userContext As UserContextData) As HtsWordProcessorInputResultData

            Dim tacHtsWordProcessorInput As HtsWordProcessorInputDac
            Dim result As HtsWordProcessorInputResultData


            tacHtsWordProcessorInput = New HtsWordProcessorInputDac()
            ' Whatever SelectData returns is handed back unchanged, with no checks or shaping
            ' here.
            result = tacHtsWordProcessorInput.SelectData(userContext)

            Return result

        End Function


        Public Sub SetData(ByVal userContext As UserContextData, ByVal wordProcessorInputData As HtsWordProcessorInputResultData)

            Dim tacHtsWordProcessorInput As HtsWordProcessorInputDac

            tacHtsWordProcessorInput = New HtsWordProcessorInputDac()
            ' SetData takes the same result type that GetData returns and passes it straight to
            ' DeleteInsertData.
            tacHtsWordProcessorInput.DeleteInsertData(userContext, wordProcessorInputData)

        End Sub


    End Class
End Namespace
