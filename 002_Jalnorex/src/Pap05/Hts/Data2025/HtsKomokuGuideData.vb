Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsKomokuGuide, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsKomokuGuideData
        Inherits Global.System.Data.DataSet

        Public Sub New()
            MyBase.New("HtsKomokuGuideData")
            Me.Tables.Add(New M_HtsKomokuGuideDataTable())
        End Sub

        Public ReadOnly Property M_HtsKomokuGuide() As M_HtsKomokuGuideDataTable
            Get
                Return CType(Me.Tables("M_HtsKomokuGuide"), M_HtsKomokuGuideDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsKomokuGuideDataTable
            Inherits TypedDataTable(Of M_HtsKomokuGuideRow)

            Public Sub New()
                MyBase.New("M_HtsKomokuGuide")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("KomokuGuideNumber", GetType(String))
                Me.Columns.Add("GuideNumber", GetType(String))
                Me.Columns.Add("GuideItem", GetType(String))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            Public Function NewM_HtsKomokuGuideRow() As M_HtsKomokuGuideRow
                Return CType(Me.NewRow(), M_HtsKomokuGuideRow)
            End Function

            Public Sub AddM_HtsKomokuGuideRow(ByVal row As M_HtsKomokuGuideRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsKomokuGuideRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property KomokuGuideNumber() As String
                Get
                    Return NStr(Me("KomokuGuideNumber"))
                End Get
                Set(ByVal value As String)
                    Me("KomokuGuideNumber") = value
                End Set
            End Property

            Public Property GuideNumber() As String
                Get
                    Return NStr(Me("GuideNumber"))
                End Get
                Set(ByVal value As String)
                    Me("GuideNumber") = value
                End Set
            End Property

            Public Property GuideItem() As String
                Get
                    Return NStr(Me("GuideItem"))
                End Get
                Set(ByVal value As String)
                    Me("GuideItem") = value
                End Set
            End Property

            Public Property NGuideItem() As Object
                Get
                    Return Me("GuideItem")
                End Get
                Set(ByVal value As Object)
                    Me("GuideItem") = value
                End Set
            End Property

            Public Property LastUpdateUserID() As String
                Get
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            Public Sub SetRowVersionNull()
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull("LastUpdateTime")
            End Function

            Public Sub SetLastUpdateTimeNull()
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
