Namespace Pap05.Framework.BusinessLogic

    ''' <summary>The IDs of the suite's sub systems, as M_CmmKomonsakiShoriKbn and T_FwkVersionControl hold them.</summary>
    Public NotInheritable Class SubSystemIDList
        ''' <summary>Common (client master)</summary>
        Public Const Cmm As String = "Cmm"
        ''' <summary>Financial accounting</summary>
        Public Const Zai As String = "Zai"
        ''' <summary>Corporate-tax return</summary>
        Public Const Hts As String = "Hts"
        Public Const Kus As String = "Kus"
        Public Const Jgs As String = "Jgs"
        ''' <summary>Depreciation</summary>
        Public Const Gsk As String = "Gsk"
        ''' <summary>Consumption tax</summary>
        Public Const Shz As String = "Shz"
        Public Const Nen As String = "Nen"
        Public Const Hcs As String = "Hcs"
        Public Const Htt As String = "Htt"
        Public Const Nky As String = "Nky"
    End Class

End Namespace
