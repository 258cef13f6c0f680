Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsC06
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' 東京都特別区（市町村コードが131で始まる）の事業所の行かどうか
    ''' </summary>
    ''' <param name="r">M_HtsJigyoshoInfo の行</param>
    Private Shared Function IsShichosonCodeStartsWith131(ByVal r As DataRow) As Boolean
        ' The check is a prefix test on the ShichosonCode column's text, so 131016 matches, while
        ' 013101 and 13 do not.
        Return NullReplace.NStr(r("ShichosonCode")).StartsWith("131")
    End Function

End Class
