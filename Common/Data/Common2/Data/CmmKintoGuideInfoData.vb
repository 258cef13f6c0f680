Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Common2.Data

    ''' <summary>
    ''' Typed DataSet of M_CmmKintoGuideInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKintoGuideInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The name given to the base constructor becomes DataSetName, which DataSet uses, for
        ''' example, as the root element when the set is written as XML. The table added here is the
        ''' only one the set holds, and it starts empty.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKintoGuideInfoData")
            Me.Tables.Add(New M_CmmKintoGuideInfoDataTable())
        End Sub

        ''' <summary>
        ''' This looks up the table by the same string that the table's constructor passes to its
        ''' base, so the two literals must stay identical. If they differ, Tables(name) yields
        ''' Nothing and this property returns Nothing without throwing.
        ''' </summary>
        Public ReadOnly Property M_CmmKintoGuideInfo() As M_CmmKintoGuideInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKintoGuideInfo"), M_CmmKintoGuideInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmKintoGuideInfoDataTable
            Inherits TypedDataTable(Of M_CmmKintoGuideInfoRow)

            ''' <summary>
            ''' No primary key, unique constraint or AllowDBNull restriction is declared. The table
            ''' therefore accepts duplicate JimushoID and MeisaiID pairs and DBNull in every column.
            ''' The order of these Add calls also fixes each column's position in ItemArray.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmKintoGuideInfo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("GuideInfo", GetType(String))
                Me.Columns.Add("GuideID", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' NewRow returns a detached row with this table's columns. The cast succeeds only if
            ''' the base table creates M_CmmKintoGuideInfoRow instances. The row is not in Rows
            ''' until it is passed to AddM_CmmKintoGuideInfoRow.
            ''' </summary>
            Public Function NewM_CmmKintoGuideInfoRow() As M_CmmKintoGuideInfoRow
                Return CType(Me.NewRow(), M_CmmKintoGuideInfoRow)
            End Function

            ''' <summary>
            ''' Rows.Add attaches the row in the Added state. It throws ArgumentException if the row
            ''' already belongs to this table or to another one, so each new row can be added only
            ''' once.
            ''' </summary>
            Public Sub AddM_CmmKintoGuideInfoRow(ByVal row As M_CmmKintoGuideInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKintoGuideInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is Friend so that rows come only from the table's NewRow path, which
            ''' supplies the builder tying the row to this table's columns.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The String and Integer getters hand the stored value, which may be DBNull, to NStr
            ''' or NInt instead of casting it. What callers see for a null column is therefore
            ''' whatever those helpers return.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property GuideInfo() As String
                Get
                    Return NStr(Me("GuideInfo"))
                End Get
                Set(ByVal value As String)
                    Me("GuideInfo") = value
                End Set
            End Property

            ''' <summary>Which guide the text is for ("Todofuken", "Shichoson2": the rate screens ask by this name).</summary>
            Public Property GuideID() As String
                Get
                    Return NStr(Me("GuideID"))
                End Get
                Set(ByVal value As String)
                    Me("GuideID") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' RowVersion and LastUpdateTime cast the stored value directly, unlike the
                    ' other getters. Reading either one while its column holds DBNull throws
                    ' InvalidCastException, so each must be set or filled before it is read.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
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

            Public Property LastUpdateTime() As Date
                Get
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
