Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB06x02KasanMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB06x02KasanMeisaiData
        Inherits Global.System.Data.DataSet

        Public Sub New()
            MyBase.New("HtsB06x02KasanMeisaiData")
            Me.Tables.Add(New M_HtsB06x02KasanMeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsB06x02KasanMeisai() As M_HtsB06x02KasanMeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsB06x02KasanMeisai"), M_HtsB06x02KasanMeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsB06x02KasanMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB06x02KasanMeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsB06x02KasanMeisai")
                Me.Columns.Add("Kbn", GetType(Boolean))
            End Sub

            Public Function NewM_HtsB06x02KasanMeisaiRow() As M_HtsB06x02KasanMeisaiRow
                Return CType(Me.NewRow(), M_HtsB06x02KasanMeisaiRow)
            End Function

            Public Sub AddM_HtsB06x02KasanMeisaiRow(ByVal row As M_HtsB06x02KasanMeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB06x02KasanMeisaiRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property Kbn() As Boolean
                Get
                    Return NBool(Me("Kbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("Kbn") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
