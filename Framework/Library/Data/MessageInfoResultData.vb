Namespace Pap05.Framework.Data

    ''' <summary>How a big message (UIUtil.ShowBigMessage) was closed: its button and its "do not show again" box.</summary>
    <Serializable()>
    Public Class MessageInfoResultData
        Inherits ResultData

        Public Property DialogResult As System.Windows.Forms.DialogResult
        Public Property IsCheckBox As Boolean
    End Class

End Namespace
