Namespace Pap05.Framework.Data

    ''' <summary>A node of a tree screen as it was left: its key and its check state.</summary>
    <Serializable()>
    Public Class TreeBaseData
        Public Property NodeKey As String
        Public Property CheckState As System.Windows.Forms.CheckState
    End Class

End Namespace
