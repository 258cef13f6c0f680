Namespace Pap05.Hts.Data2025
    ''' <summary>
    ''' The client's master row and the return's basic info, as the screen header shows them.
    ''' </summary>
    <Serializable()>
    Public Class HtsKomonsakiInfoResultData
        Inherits Framework.Data.ResultData

        Public Property CmmKomonsakiInfoData As New CmmKomonsakiInfoData

        Public Property HtsBasicInfoData As New HtsBasicInfoData

        ''' <summary>The data set a Dac of this TypeDataSetId reads into and writes from, or Nothing.</summary>
        Public Function FindDataset(ByVal typeDataSetId As String) As DataSet
            Select Case typeDataSetId
                Case "CmmKomonsakiInfoData"
                    Return Me.CmmKomonsakiInfoData
                Case "HtsBasicInfoData"
                    Return Me.HtsBasicInfoData
            End Select
            Return Nothing
        End Function

    End Class
End Namespace
