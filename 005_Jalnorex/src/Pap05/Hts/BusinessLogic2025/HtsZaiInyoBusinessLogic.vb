' Runs the full calculation over a dataset by passing it to HtsAllCalcLogic.CalcControl and
' returning whatever dataset that call produces.
Imports Jalnorex.Pap05.Framework.BusinessLogic
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Hts.DataAccess2025

Namespace Pap05.Hts.BusinessLogic2025
    <ClassVersionAttribute("1.0.0")> _
    Public Class HtsZaiInyoBusinessLogic
        Inherits BusinessLogicBase

        Public Function ZaiInyo(ByVal UserContext As UserContextData, ByVal ds As DataSet) As DataSet

            Dim htsAllCalcLogic As New HtsAllCalcLogic
            ' The returned dataset replaces the local reference, so callers receive CalcControl's
            ' result even if it is a different object.
            ds = htsAllCalcLogic.CalcControl(UserContext, ds)

            Return ds
        End Function

    End Class

End Namespace
