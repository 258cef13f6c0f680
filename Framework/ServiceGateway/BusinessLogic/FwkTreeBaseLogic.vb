Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.DataAccess
Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Framework.BusinessLogic

    ''' <summary>
    ''' The check state of a tree screen's nodes per client and fiscal year
    ''' (T_FwkTreeBaseCheckState: JimushoID, NaibuID, FromJigyoNendo, FormID, NodeKey, CheckState, SortOrder).
    ''' </summary>
    Public Class FwkTreeBaseLogic
        Inherits BusinessLogicBase

        ''' <summary>
        ''' Turns each saved node of one tree screen into a TreeBaseData with its key and check
        ''' state; the array keeps the query's SortOrder order and is empty when nothing was saved
        ''' for this screen.
        ''' </summary>
        Public Function GetCheckState(ByVal userContext As UserContextData, ByVal formID As String) As TreeBaseData()
            Dim nodes As New List(Of TreeBaseData)
            For Each row As DataRow In New TreeBaseCheckStateDac().SelectByForm(userContext, formID).Tables(0).Rows
                ' The stored integer is cast to the Windows Forms CheckState enum, whose values
                ' are Unchecked 0, Checked 1 and Indeterminate 2.
                nodes.Add(New TreeBaseData() With {.NodeKey = NullReplace.NStr(row("NodeKey")), _
                                                   .CheckState = CType(NullReplace.NInt(row("CheckState")), System.Windows.Forms.CheckState)})
            Next
            Return nodes.ToArray()
        End Function

        Private Class TreeBaseCheckStateDac
            Inherits DacBase

            ''' <summary>
            ''' The four conditions pick out one screen's set, so the same formID for another client
            ''' (NaibuID) or another FromJigyoNendo returns other rows; the context must carry a
            ''' Komonsaki, since its fields are read here.
            ''' </summary>
            Public Function SelectByForm(ByVal userContext As UserContextData, ByVal formID As String) As DataSet
                Dim params As New ParameterCollection()
                params.Add("@JimushoID", userContext.JimushoID)
                params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                params.Add("@FromJigyoNendo", userContext.Komonsaki.FromJigyoNendo)
                params.Add("@FormID", formID)
                Return ExecSelect("SELECT NodeKey, CheckState FROM T_FwkTreeBaseCheckState " & _
                                  "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND FromJigyoNendo = @FromJigyoNendo AND FormID = @FormID " & _
                                  "ORDER BY SortOrder", params, Function() New DataSet())
            End Function
        End Class

    End Class

End Namespace
