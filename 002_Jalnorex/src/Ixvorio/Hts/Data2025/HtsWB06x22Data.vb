Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library

Namespace Ixvorio.Hts.Data2025
Partial Class HtsWB06x22Data
End Class
End Namespace
