Namespace Pap05.Hts.Data2025
    ''' <summary>
    ''' What the system menu reads and writes back: the return's basic info of the client.
    ''' </summary>
    <Serializable()>
    Public Class HtsMenuResultData
        Inherits Framework.Data.ResultData

        Public Property HtsBasicInfoData As New HtsBasicInfoData

        ''' <summary>
        ''' Gives the basic info a row of the office and client when none was read, so the menu
        ''' always has a row 0 to show and write back.
        ''' </summary>
        Public Sub initialize(ByVal jimushoId As String, ByVal naibuId As Integer)
            If Me.HtsBasicInfoData.M_HtsBasicInfo.Count = 0 Then
                Dim row As HtsBasicInfoData.M_HtsBasicInfoRow = Me.HtsBasicInfoData.M_HtsBasicInfo.NewM_HtsBasicInfoRow()
                row.JimushoID = jimushoId
                row.NaibuID = naibuId
                Me.HtsBasicInfoData.M_HtsBasicInfo.AddM_HtsBasicInfoRow(row)
            End If
        End Sub

        ''' <summary>The data set a Dac of this TypeDataSetId reads into and writes from, or Nothing.</summary>
        Public Function FindDataset(ByVal typeDataSetId As String) As DataSet
            Select Case typeDataSetId
                Case "HtsBasicInfoData"
                    Return Me.HtsBasicInfoData
            End Select
            Return Nothing
        End Function

    End Class
End Namespace
