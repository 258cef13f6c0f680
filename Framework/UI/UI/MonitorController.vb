Imports System.Windows.Forms

Namespace Pap05.Framework.UI

    ''' <summary>The monitors the screens show on.</summary>
    Public NotInheritable Class MonitorController

        ''' <summary>The monitor that shows the largest part of control.</summary>
        Public Shared Function GetNearestMonitor(ByVal control As Control) As Screen
            Return Screen.FromControl(control)
        End Function

    End Class

End Namespace
