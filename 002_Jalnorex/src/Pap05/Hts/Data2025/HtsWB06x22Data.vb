Option Strict Off
Option Explicit On
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Class HtsWB06x22Data
End Class
End Namespace
