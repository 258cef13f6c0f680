Namespace Pap05.Framework.Data

    ''' <summary>
    ''' The office's settings of which items of its forms are printed (rows of M_FwkPrintItemSetting:
    ''' ClassName, ItemName, TeishutsuPrintUmu, HikaePrintUmu), for the form classes asked for.
    ''' </summary>
    <Serializable()>
    Public Class PrintItemSettingResultData
        Inherits ResultData

        Public Property PrintItemSetting As DataTable

        ''' <summary>
        ''' Whether the item of the form class is printed on the copy that is handed in (isTeishutsu True)
        ''' or on the copy that is kept (False). An item without a setting is printed.
        ''' </summary>
        Public Function PrintUmu(ByVal className As String, ByVal itemName As String, ByVal isTeishutsu As Boolean) As Boolean
            For Each row As DataRow In PrintItemSetting.Rows
                If Library.NullReplace.NStr(row("ClassName")) = className AndAlso Library.NullReplace.NStr(row("ItemName")) = itemName Then
                    Return Library.NullReplace.NBool(row(If(isTeishutsu, "TeishutsuPrintUmu", "HikaePrintUmu")))
                End If
            Next
            Return True
        End Function
    End Class

End Namespace
