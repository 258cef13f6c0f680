Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>Numbering (採番): the next free number of a key of the office.</summary>
    Public Class FwkSaibanLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' The next number of the key for the office: for "NaibuID", one above the highest internal
        ''' ID of the office's clients (M_CmmKomonsakiInfo), 1 for an office without clients.
        ''' </summary>
        Public Function GetNumber(ByVal userContext As UserContextData, ByVal saibanKey As String) As Integer
            If saibanKey <> "NaibuID" Then
                Throw New Pap05ArgumentException(String.Format("採番キー {0} は扱えません。", saibanKey))
            End If
            Return New SaibanDac().MaxNaibuID(userContext.JimushoID) + 1
        End Function

        Private Class SaibanDac
            Inherits DacBase

            Public Function MaxNaibuID(ByVal jimushoID As String) As Integer
                Dim params As New ParameterCollection()
                params.Add("@JimushoID", jimushoID)
                Return NullReplace.NInt(ExecScalar("SELECT MAX(NaibuID) FROM M_CmmKomonsakiInfo WHERE JimushoID = @JimushoID", params))
            End Function
        End Class

    End Class

End Namespace
