Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>What the client may use of the suite.</summary>
    Public Class FwkAccessControllerLogic
        Inherits BusinessLogicBase

        ''' <summary>Whether the client uses the sub system (M_CmmKomonsakiShoriKbn.SubSystemUseFlg).</summary>
        Public Function UseSubSystem(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String) As Boolean
            For Each row As DataRow In New ShoriKbnDac().SelectShoriKbn(userContext.JimushoID, naibuID, subSystemID).Tables(0).Rows
                If NullReplace.NBool(row("SubSystemUseFlg")) Then Return True
            Next
            Return False
        End Function

        ''' <summary>
        ''' Gives the users the same access to the copied client (newKomonsakiID) as to the client it was
        ''' copied from. The suite's database here keeps no access rights per client (every user of the
        ''' office may open every client), so there is nothing to carry over.
        ''' </summary>
        Public Sub SetCopyKomonsakiPermission(ByVal userContext As UserContextData, ByVal komonsakiID As String, ByVal newKomonsakiID As String, _
                                              ByVal con As System.Data.SqlClient.SqlConnection, ByVal trans As System.Data.SqlClient.SqlTransaction)
        End Sub

    End Class

End Namespace
