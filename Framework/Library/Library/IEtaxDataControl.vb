Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.Library

    ''' <summary>
    ''' What the suite's e-filing program asks of a tax program for national tax (e-Tax): it computes the
    ''' return, names the edit classes whose data is filed, and makes the filing data.
    ''' </summary>
    Public Interface IEtaxDataControl

        ''' <summary>The calculated data of the return, set by GetEditClassList.</summary>
        Property CalcData() As Object

        ''' <summary>Computes the return and returns the names of the edit classes whose data is filed.</summary>
        Function GetEditClassList(ByVal userContext As UserContextData) As String()

        ''' <summary>The fiscal year for which a refund is claimed (empty when none).</summary>
        Function JudgeKampuSeikyuNendo(ByVal userContext As UserContextData) As String

        ''' <summary>Whether the filing deadline is extended for the novel coronavirus.</summary>
        Function JudgeNewCoronaKigenEncho(ByVal userContext As UserContextData) As Boolean

        ''' <summary>Makes the filing data of the return.</summary>
        Sub EtaxDataMake(ByVal userContext As UserContextData)

    End Interface

End Namespace
