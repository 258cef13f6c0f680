Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Framework.Library

    ''' <summary>
    ''' What the suite's e-filing program asks of a tax program for local tax (eLTAX): it computes the
    ''' returns, names the edit classes whose data is filed, and makes the filing data.
    ''' </summary>
    Public Interface IEltaxDataControl

        ''' <summary>The input data of the returns, set by GetEditClassList.</summary>
        Property InputData() As Object

        ''' <summary>The calculated data of the returns, set by GetEditClassList.</summary>
        Property CalcData() As Object

        ''' <summary>Computes the returns and returns the names of the edit classes whose data is filed.</summary>
        Function GetEditClassList(ByVal userContext As UserContextData, Optional ByVal ShinkokuKbn As Boolean = False) As String()

        ''' <summary>Makes the filing data of the returns, dated the day they are submitted.</summary>
        Sub EltaxDataMake(ByVal userContext As UserContextData, ByVal teishutsuDate As DateTime, Optional ByVal ShinkokuKbn As Boolean = False)

    End Interface

End Namespace
