Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Data2025
Partial Class HtsSaigaiKampuSeikyuCommonData
End Class
End Namespace
