Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiKeiriTantosha, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiKeiriTantoshaData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with a single table. The typed accessor below finds that table by name,
        ''' so the name passed in the table's own constructor must stay equal to the string used
        ''' there.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiKeiriTantoshaData")
            Me.Tables.Add(New M_CmmKomonsakiKeiriTantoshaDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name on each call and casts it. If the names ever differ, the
        ''' lookup yields Nothing and CType passes Nothing through, so callers fail later with a
        ''' NullReferenceException rather than here.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiKeiriTantosha() As M_CmmKomonsakiKeiriTantoshaDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiKeiriTantosha"), M_CmmKomonsakiKeiriTantoshaDataTable)
            End Get
        End Property

        ''' <summary>
        ''' This constructor sets no primary key, unique constraint or null rule. The table itself
        ''' therefore accepts duplicate JimushoID and NaibuID pairs and empty cells; any such checks
        ''' must happen in callers.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomonsakiKeiriTantoshaDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiKeiriTantoshaRow)

            ''' <summary>
            ''' Columns are added by name and type only, so every column allows nulls and a fresh
            ''' row holds DBNull in each cell. The order here fixes ItemArray positions: for
            ''' example, KeiriTantoshaID is ItemArray(4) and RowVersion is ItemArray(5).
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmKomonsakiKeiriTantosha")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("KeiriTantoshaNameFurigana", GetType(String))
                Me.Columns.Add("KeiriTantoshaName", GetType(String))
                Me.Columns.Add("KeiriTantoshaID", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' NewRow gives a detached row that has this table's columns but is not yet in Rows.
            ''' The cast holds only if the base table builds rows of the nested row class; otherwise
            ''' CType throws InvalidCastException.
            ''' </summary>
            Public Function NewM_CmmKomonsakiKeiriTantoshaRow() As M_CmmKomonsakiKeiriTantoshaRow
                Return CType(Me.NewRow(), M_CmmKomonsakiKeiriTantoshaRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws ArgumentException if the row already belongs to this or another
            ''' table. Each row from the factory above is therefore added once, and it only counts
            ''' as part of the table after this call.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiKeiriTantoshaRow(ByVal row As M_CmmKomonsakiKeiriTantoshaRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Has one property per column. String and Integer getters go through NStr and NInt, while
        ''' RowVersion and LastUpdateTime use a direct cast, which throws InvalidCastException when
        ''' the cell is DBNull.
        ''' </summary>
        Public Class M_CmmKomonsakiKeiriTantoshaRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so code outside this assembly obtains rows only through the table's NewRow,
            ''' which supplies the builder that ties the row to the table's columns.
            ''' </summary>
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

            ''' <summary>
            ''' Raw-object form of JimushoID. Reads return the stored value, including DBNull.Value,
            ''' without conversion, and writes can put DBNull.Value into the cell directly.
            ''' </summary>
            Public Property NJimushoID() As Object
                Get
                    Return Me("JimushoID")
                End Get
                Set(ByVal value As Object)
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

            ''' <summary>
            ''' Needed because the Integer property can only store a number. Assigning DBNull.Value
            ''' here is the way to empty the NaibuID cell, and reading here tells an empty cell
            ''' apart from a stored value.
            ''' </summary>
            Public Property NNaibuID() As Object
                Get
                    Return Me("NaibuID")
                End Get
                Set(ByVal value As Object)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property KeiriTantoshaNameFurigana() As String
                Get
                    Return NStr(Me("KeiriTantoshaNameFurigana"))
                End Get
                Set(ByVal value As String)
                    Me("KeiriTantoshaNameFurigana") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw-object form of the furigana column, letting callers see or store DBNull instead
            ''' of the value NStr produces.
            ''' </summary>
            Public Property NKeiriTantoshaNameFurigana() As Object
                Get
                    Return Me("KeiriTantoshaNameFurigana")
                End Get
                Set(ByVal value As Object)
                    Me("KeiriTantoshaNameFurigana") = value
                End Set
            End Property

            Public Property KeiriTantoshaName() As String
                Get
                    Return NStr(Me("KeiriTantoshaName"))
                End Get
                Set(ByVal value As String)
                    Me("KeiriTantoshaName") = value
                End Set
            End Property

            ''' <summary>
            ''' Raw-object form of KeiriTantoshaName, with the same DBNull reading and writing as
            ''' the other N-prefixed properties.
            ''' </summary>
            Public Property NKeiriTantoshaName() As Object
                Get
                    Return Me("KeiriTantoshaName")
                End Get
                Set(ByVal value As Object)
                    Me("KeiriTantoshaName") = value
                End Set
            End Property

            ''' <summary>
            ''' No raw-object form exists for KeiriTantoshaID. An empty cell can only be read
            ''' through NInt here, and it cannot be emptied again through this Integer setter.
            ''' </summary>
            Public Property KeiriTantoshaID() As Integer
                Get
                    Return NInt(Me("KeiriTantoshaID"))
                End Get
                Set(ByVal value As Integer)
                    Me("KeiriTantoshaID") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the array held in the cell, not a copy, so changing its bytes changes the
            ''' row's value without marking the row modified. A DBNull cell, as in a new row, throws
            ''' InvalidCastException.
            ''' </summary>
            Public Property RowVersion() As Byte()
                Get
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

            ''' <summary>
            ''' Same direct cast as RowVersion: on a row just made by NewRow this throws until
            ''' LastUpdateTime has been set.
            ''' </summary>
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
