' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x01Data

    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB05x01 = CType(MyBase.Tables("M_HtsB05x01"),M_HtsB05x01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB05x01) Is Nothing) Then
                Me.tableM_HtsB05x01.InitVars
            End If
        End If
    End Sub

    Partial Public Class M_HtsB05x01DataTable
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
    End Class

End Class
End Namespace
