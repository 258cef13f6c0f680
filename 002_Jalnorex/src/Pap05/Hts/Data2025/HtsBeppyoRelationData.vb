Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsBeppyoRelation, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsBeppyoRelationData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the DataSet and builds its single table, so M_HtsBeppyoRelation is ready to use
        ''' right after New.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsBeppyoRelationData")
            ' The table is found again only by the name "M_HtsBeppyoRelation" passed to its base
            ' constructor. That string and the one in the property must match.
            Me.Tables.Add(New M_HtsBeppyoRelationDataTable())
        End Sub

        Public ReadOnly Property M_HtsBeppyoRelation() As M_HtsBeppyoRelationDataTable
            Get
                ' Returns Nothing when no table has this name, and throws InvalidCastException
                ' when a table of another class is stored under it.
                Return CType(Me.Tables("M_HtsBeppyoRelation"), M_HtsBeppyoRelationDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsBeppyoRelationDataTable
            Inherits TypedDataTable(Of M_HtsBeppyoRelationRow)

            Public Sub New()
                MyBase.New("M_HtsBeppyoRelation")
                ' Column order fixes ordinals: JimushoID is 0 and NaibuID is 1, followed by the
                ' flags and names. ItemArray and index-based reads rely on that order.
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                ' The Kbn columns here are a mix of Boolean and String. The Boolean ones read
                ' through NBool and the String ones through NStr, so a caller must use the
                ' matching property type.
                Me.Columns.Add("HojinKojinRendoKbn", GetType(Boolean))
                Me.Columns.Add("TreePageOrderKbn", GetType(String))
                Me.Columns.Add("ShotokuCalcStyleKbn", GetType(String))
                Me.Columns.Add("ShotokuCalcGskKbn", GetType(Boolean))
                Me.Columns.Add("ShotokuCalcNozeiJutoKbn", GetType(Boolean))
                Me.Columns.Add("RiekiTsumitateMinouZeiKbn", GetType(Boolean))
                Me.Columns.Add("RiekiTsumitateKampuTenkiKbn", GetType(Boolean))
                Me.Columns.Add("RiekiTsumitateKampuHojinName", GetType(String))
                Me.Columns.Add("RiekiTsumitateKampuDofukenName", GetType(String))
                Me.Columns.Add("RiekiTsumitateKampuShichosonName", GetType(String))
                Me.Columns.Add("SozeiKokaJuminzeiSosaiKbn", GetType(Boolean))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' Because isPrimaryKey is True, adding this constraint makes JimushoID plus
                ' NaibuID the table's primary key, and both key columns then refuse DBNull. For
                ' example, ("J1", 3) added twice throws ConstraintException on the second add,
                ' while ("J1", 3) and ("J1", 4) can coexist. This table has no Find helper, but
                ' Rows.Find(New Object() {"J1", 3}) locates a row by that pair.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            Public Function NewM_HtsBeppyoRelationRow() As M_HtsBeppyoRelationRow
                ' The cast relies on the TypedDataTable base producing M_HtsBeppyoRelationRow
                ' instances; if it does not, CType throws InvalidCastException. The new row stays
                ' detached until it is added.
                Return CType(Me.NewRow(), M_HtsBeppyoRelationRow)
            End Function

            Public Sub AddM_HtsBeppyoRelationRow(ByVal row As M_HtsBeppyoRelationRow)
                ' Constraint1 is checked here. A duplicate JimushoID and NaibuID pair throws
                ' ConstraintException, and a row with DBNull in either key cell throws
                ' NoNullAllowedException.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsBeppyoRelationRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend because only the table creates rows, supplying the DataRowBuilder through
            ''' NewRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' The typed key getter goes through NStr. NJimushoID exposes the raw cell,
                    ' which holds DBNull.Value on a fresh row until a value is set.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' Assigning DBNull.Value through this twin is accepted while the row is detached. On a
            ''' row already in the table it throws NoNullAllowedException, because key columns
            ''' refuse null.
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
            ''' The column converts what is assigned here to Integer. The String "12" is stored as
            ''' 12, while "abc" cannot be converted and throws ArgumentException.
            ''' </summary>
            Public Property NNaibuID() As Object
                Get
                    Return Me("NaibuID")
                End Get
                Set(ByVal value As Object)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property HojinKojinRendoKbn() As Boolean
                Get
                    ' HojinKojinRendoKbn reads through NBool. IsHojinKojinRendoKbnNull is the way
                    ' to tell a stored DBNull apart from a real flag.
                    Return NBool(Me("HojinKojinRendoKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("HojinKojinRendoKbn") = value
                End Set
            End Property

            Public Function IsHojinKojinRendoKbnNull() As Boolean
                Return Me.IsNull("HojinKojinRendoKbn")
            End Function

            ''' <summary>
            ''' TreePageOrderKbn and ShotokuCalcStyleKbn are String columns despite the Kbn suffix.
            ''' They read through NStr, not NBool.
            ''' </summary>
            Public Property TreePageOrderKbn() As String
                Get
                    Return NStr(Me("TreePageOrderKbn"))
                End Get
                Set(ByVal value As String)
                    Me("TreePageOrderKbn") = value
                End Set
            End Property

            Public Property ShotokuCalcStyleKbn() As String
                Get
                    Return NStr(Me("ShotokuCalcStyleKbn"))
                End Get
                Set(ByVal value As String)
                    Me("ShotokuCalcStyleKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' The Boolean flags from here down to RiekiTsumitateKampuTenkiKbn each have an IsNull
            ''' companion for detecting DBNull before reading through NBool.
            ''' </summary>
            Public Property ShotokuCalcGskKbn() As Boolean
                Get
                    Return NBool(Me("ShotokuCalcGskKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ShotokuCalcGskKbn") = value
                End Set
            End Property

            Public Function IsShotokuCalcGskKbnNull() As Boolean
                Return Me.IsNull("ShotokuCalcGskKbn")
            End Function

            Public Property ShotokuCalcNozeiJutoKbn() As Boolean
                Get
                    Return NBool(Me("ShotokuCalcNozeiJutoKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ShotokuCalcNozeiJutoKbn") = value
                End Set
            End Property

            Public Function IsShotokuCalcNozeiJutoKbnNull() As Boolean
                Return Me.IsNull("ShotokuCalcNozeiJutoKbn")
            End Function

            ''' <summary>
            ''' RiekiTsumitateMinouZeiKbn follows the same pattern: it reads through NBool and is
            ''' checked with IsRiekiTsumitateMinouZeiKbnNull.
            ''' </summary>
            Public Property RiekiTsumitateMinouZeiKbn() As Boolean
                Get
                    Return NBool(Me("RiekiTsumitateMinouZeiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("RiekiTsumitateMinouZeiKbn") = value
                End Set
            End Property

            Public Function IsRiekiTsumitateMinouZeiKbnNull() As Boolean
                Return Me.IsNull("RiekiTsumitateMinouZeiKbn")
            End Function

            Public Property RiekiTsumitateKampuTenkiKbn() As Boolean
                Get
                    Return NBool(Me("RiekiTsumitateKampuTenkiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("RiekiTsumitateKampuTenkiKbn") = value
                End Set
            End Property

            Public Function IsRiekiTsumitateKampuTenkiKbnNull() As Boolean
                Return Me.IsNull("RiekiTsumitateKampuTenkiKbn")
            End Function

            ''' <summary>
            ''' The three RiekiTsumitateKampu name columns each pair a String property with an
            ''' Object twin. The twin reads and writes the cell with DBNull.Value intact.
            ''' </summary>
            Public Property RiekiTsumitateKampuHojinName() As String
                Get
                    Return NStr(Me("RiekiTsumitateKampuHojinName"))
                End Get
                Set(ByVal value As String)
                    Me("RiekiTsumitateKampuHojinName") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns the raw cell, so a caller copying this name from another row can pass DBNull
            ''' through unchanged.
            ''' </summary>
            Public Property NRiekiTsumitateKampuHojinName() As Object
                Get
                    Return Me("RiekiTsumitateKampuHojinName")
                End Get
                Set(ByVal value As Object)
                    Me("RiekiTsumitateKampuHojinName") = value
                End Set
            End Property

            Public Property RiekiTsumitateKampuDofukenName() As String
                Get
                    Return NStr(Me("RiekiTsumitateKampuDofukenName"))
                End Get
                Set(ByVal value As String)
                    Me("RiekiTsumitateKampuDofukenName") = value
                End Set
            End Property

            Public Property NRiekiTsumitateKampuDofukenName() As Object
                Get
                    Return Me("RiekiTsumitateKampuDofukenName")
                End Get
                Set(ByVal value As Object)
                    Me("RiekiTsumitateKampuDofukenName") = value
                End Set
            End Property

            ''' <summary>
            ''' The Shichoson name follows the same pattern as the Hojin and Dofuken names above it.
            ''' </summary>
            Public Property RiekiTsumitateKampuShichosonName() As String
                Get
                    Return NStr(Me("RiekiTsumitateKampuShichosonName"))
                End Get
                Set(ByVal value As String)
                    Me("RiekiTsumitateKampuShichosonName") = value
                End Set
            End Property

            Public Property NRiekiTsumitateKampuShichosonName() As Object
                Get
                    Return Me("RiekiTsumitateKampuShichosonName")
                End Get
                Set(ByVal value As Object)
                    Me("RiekiTsumitateKampuShichosonName") = value
                End Set
            End Property

            ''' <summary>
            ''' This flag reads through NBool and has no IsNull method in this class.
            ''' IsNull("SozeiKokaJuminzeiSosaiKbn") on the row detects DBNull when that matters.
            ''' </summary>
            Public Property SozeiKokaJuminzeiSosaiKbn() As Boolean
                Get
                    Return NBool(Me("SozeiKokaJuminzeiSosaiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SozeiKokaJuminzeiSosaiKbn") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' The direct CType throws InvalidCastException if RowVersion is DBNull. Test
                    ' IsRowVersionNull first.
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
                ' Clears RowVersion, so IsRowVersionNull returns True and the getter throws until
                ' a new array is assigned.
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' LastUpdateUserID reads through NStr, while LastUpdateTime below casts directly and
            ''' so needs its IsNull check.
            ''' </summary>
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

            Public Property LastUpdateTime() As Date
                Get
                    ' Reading this while the cell is DBNull throws InvalidCastException. Guard the
                    ' read with IsLastUpdateTimeNull.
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
                ' After this, IsLastUpdateTimeNull returns True.
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
