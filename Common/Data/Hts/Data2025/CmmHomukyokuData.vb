Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmHomukyoku, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmHomukyokuData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set under the name CmmHomukyokuData and adds its one table, whose
        ''' constructor defines all nine columns, so a new set starts with an empty M_CmmHomukyoku
        ''' table.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmHomukyokuData")
            Me.Tables.Add(New M_CmmHomukyokuDataTable())
        End Sub

        Public ReadOnly Property M_CmmHomukyoku() As M_CmmHomukyokuDataTable
            Get
                ' Looks the table up by the name given to MyBase.New in M_CmmHomukyokuDataTable.
                ' If either name changes without the other, the lookup finds no table and this
                ' property returns Nothing.
                Return CType(Me.Tables("M_CmmHomukyoku"), M_CmmHomukyokuDataTable)
            End Get
        End Property

        ''' <summary>
        ''' SetPrimaryKey is never called here, unlike the guide and bank tables, so there is no
        ''' FindBy method; callers that need a particular office code must search the rows
        ''' themselves.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmHomukyokuDataTable
            Inherits TypedDataTable(Of M_CmmHomukyokuRow)

            Public Sub New()
                MyBase.New("M_CmmHomukyoku")
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("HomukyokuName", GetType(String))
                Me.Columns.Add("HomukyokuCode", GetType(String))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' DataTable.NewRow returns a detached row that has this table's columns. The row is
            ''' not in Rows until it is passed to AddM_CmmHomukyokuRow.
            ''' </summary>
            Public Function NewM_CmmHomukyokuRow() As M_CmmHomukyokuRow
                Return CType(Me.NewRow(), M_CmmHomukyokuRow)
            End Function

            ''' <summary>
            ''' The row must come from this table's NewM_CmmHomukyokuRow. DataRowCollection.Add
            ''' throws if the row belongs to another table or has already been added.
            ''' </summary>
            Public Sub AddM_CmmHomukyokuRow(ByVal row As M_CmmHomukyokuRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmHomukyokuRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows are built through the table's row builder and never constructed
            ''' directly by callers.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property Todofuken() As String
                Get
                    ' String getters pass the raw cell to NStr instead of casting it. Setters
                    ' store the value as given, so a write is not normalised the way a read is.
                    Return NStr(Me("Todofuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todofuken") = value
                End Set
            End Property

            Public Property HomukyokuName() As String
                Get
                    Return NStr(Me("HomukyokuName"))
                End Get
                Set(ByVal value As String)
                    Me("HomukyokuName") = value
                End Set
            End Property

            Public Property HomukyokuCode() As String
                Get
                    Return NStr(Me("HomukyokuCode"))
                End Get
                Set(ByVal value As String)
                    Me("HomukyokuCode") = value
                End Set
            End Property

            Public Property ZipCode() As String
                Get
                    Return NStr(Me("ZipCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZipCode") = value
                End Set
            End Property

            Public Property Tel() As String
                Get
                    Return NStr(Me("Tel"))
                End Get
                Set(ByVal value As String)
                    Me("Tel") = value
                End Set
            End Property

            Public Property Address() As String
                Get
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' This getter casts the cell directly instead of using a helper. No default is
                    ' set for the column, so a row whose RowVersion was never assigned holds
                    ' DBNull, and casting DBNull to Byte() throws InvalidCastException.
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
                    ' This is also a direct cast: reading before LastUpdateTime is set or loaded
                    ' throws, because DBNull cannot convert to Date.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
