Namespace Pap05.Framework.Data

    ''' <summary>The tool tips a sheet shows on its cells: the set's ID and its entries.</summary>
    <Serializable()>
    Public Class SheetToolTipDataCollection
        Public Property Id As String
        Public Property ToolTipDataList As ArrayList
    End Class

End Namespace
