Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC06x06ShunyuMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC06x06ShunyuMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' A new set holds one M_HtsC06x06ShunyuMeisaiDataTable, defined but empty.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC06x06ShunyuMeisaiData")
            Me.Tables.Add(New M_HtsC06x06ShunyuMeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsC06x06ShunyuMeisai() As M_HtsC06x06ShunyuMeisaiDataTable
            Get
                ' This string must equal the table name set in the table's constructor. Otherwise
                ' Tables returns Nothing and this property hands Nothing to callers.
                Return CType(Me.Tables("M_HtsC06x06ShunyuMeisai"), M_HtsC06x06ShunyuMeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsC06x06ShunyuMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsC06x06ShunyuMeisaiRow)

            Public Sub New()
                MyBase.New("M_HtsC06x06ShunyuMeisai")
                ' Column names and order match the HtsC06x06KojoMeisaiData table, from Tekiyo at
                ' ordinal 0 to LastUpdateTime at 7. With no DefaultValue, each cell of a new row
                ' is DBNull.
                Me.Columns.Add("Tekiyo", GetType(String))
                Me.Columns.Add("Kingaku", GetType(Decimal))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' PrimaryKey over JimushoID, NaibuID and MeisaiID. A row keyed "J1", 2, 5 may
                ' appear only once, and a repeat makes Add throw ConstraintException. Rows.Find
                ' takes the three values in this order.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            Public Function NewM_HtsC06x06ShunyuMeisaiRow() As M_HtsC06x06ShunyuMeisaiRow
                ' The row returned is detached and unkeyed. The cast to M_HtsC06x06ShunyuMeisaiRow
                ' holds only if the table's row factory builds that type.
                Return CType(Me.NewRow(), M_HtsC06x06ShunyuMeisaiRow)
            End Function

            Public Sub AddM_HtsC06x06ShunyuMeisaiRow(ByVal row As M_HtsC06x06ShunyuMeisaiRow)
                ' Joins the row to the table in the Added state, where a duplicate or DBNull key
                ' fails.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsC06x06ShunyuMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' NewRow creates rows through its DataRowBuilder, and Friend keeps outside assemblies
            ''' from calling this.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property Tekiyo() As String
                Get
                    ' DBNull reaches NStr for an unset Tekiyo; call IsTekiyoNull to detect it.
                    Return NStr(Me("Tekiyo"))
                End Get
                Set(ByVal value As String)
                    Me("Tekiyo") = value
                End Set
            End Property

            Public Property NTekiyo() As Object
                Get
                    Return Me("Tekiyo")
                End Get
                Set(ByVal value As Object)
                    Me("Tekiyo") = value
                End Set
            End Property

            Public Function IsTekiyoNull() As Boolean
                Return Me.IsNull("Tekiyo")
            End Function

            Public Sub SetTekiyoNull()
                Me("Tekiyo") = Global.System.Convert.DBNull
            End Sub

            Public Property Kingaku() As Decimal
                Get
                    ' For the raw cell, DBNull.Value included, read NKingaku; SetKingakuNull
                    ' resets it to DBNull.
                    Return NDec(Me("Kingaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Kingaku") = value
                End Set
            End Property

            Public Property NKingaku() As Object
                Get
                    Return Me("Kingaku")
                End Get
                Set(ByVal value As Object)
                    Me("Kingaku") = value
                End Set
            End Property

            Public Sub SetKingakuNull()
                Me("Kingaku") = Global.System.Convert.DBNull
            End Sub

            Public Property JimushoID() As String
                Get
                    ' This is a key part. In a row already added, a new value must still leave the
                    ' three-column key unique and non-null.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property MeisaiID() As Integer
                Get
                    ' Numbers rows under one JimushoID and NaibuID; reusing a number for the same
                    ' pair breaks the key.
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' A DBNull cell, as on a row not yet filled, makes this CType throw
                    ' InvalidCastException, so write RowVersion before reading it.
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
                    ' CType from DBNull to Date throws InvalidCastException, so LastUpdateTime
                    ' must be set before this getter runs.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
