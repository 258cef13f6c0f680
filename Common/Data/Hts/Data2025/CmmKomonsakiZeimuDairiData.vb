Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' The client's tax-agent data set as the result classes hold and release it. No Dac reads
    ''' it and no caller reads a table of it, so it holds no table.
    ''' </summary>
    <Serializable()>
    Public Class CmmKomonsakiZeimuDairiData
        Inherits Global.System.Data.DataSet

        Public Sub New()
            MyBase.New("CmmKomonsakiZeimuDairiData")
        End Sub

    End Class

End Namespace
