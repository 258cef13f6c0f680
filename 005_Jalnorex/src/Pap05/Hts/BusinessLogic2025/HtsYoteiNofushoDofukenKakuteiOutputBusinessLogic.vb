' Reads HtsYoteiNofushoDofukenKakuteiOutputResultData for the given user context through
' HtsYoteiNofushoDofukenKakuteiOutputDac and hands it back from GetData.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.DataAccess2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Validation
Imports Jalnorex.Pap05.Framework.Library.Attribute

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersion("1.0.0")> _
    Public Class HtsYoteiNofushoDofukenKakuteiOutputBusinessLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Creates a new Dac on every call and returns whatever SelectData gives back, with no
        ''' checks or changes in between.
        ''' </summary>
        Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Pap05.Hts.Data2025.HtsYoteiNofushoDofukenKakuteiOutputResultData
            ' dataaccessž½ÄĐªÌÞ੶³½’†Ðކιï¼Þژø
            Dim dac As HtsYoteiNofushoDofukenKakuteiOutputDac = New HtsYoteiNofushoDofukenKakuteiOutputDac()
            ' result‚Ö‘ã“ü
            Dim result As Jalnorex.Pap05.Hts.Data2025.HtsYoteiNofushoDofukenKakuteiOutputResultData = dac.SelectData(userContext)

            Return result
        End Function

        Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Pap05.Hts.Data2025.HtsYoteiNofushoDofukenKakuteiOutputResultData)

        End Sub

    End Class
End Namespace
