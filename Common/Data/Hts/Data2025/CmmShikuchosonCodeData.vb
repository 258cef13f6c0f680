Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmShikuchosonCode, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmShikuchosonCodeData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor registers the set's one table, which keeps the name lookup in
        ''' M_CmmShikuchosonCode from coming back empty.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmShikuchosonCodeData")
            Me.Tables.Add(New M_CmmShikuchosonCodeDataTable())
        End Sub

        ''' <summary>
        ''' This property and the table constructor must use the same name string; if they differ,
        ''' the collection returns Nothing and callers get Nothing back.
        ''' </summary>
        Public ReadOnly Property M_CmmShikuchosonCode() As M_CmmShikuchosonCodeDataTable
            Get
                Return CType(Me.Tables("M_CmmShikuchosonCode"), M_CmmShikuchosonCodeDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmShikuchosonCodeDataTable
            Inherits TypedDataTable(Of M_CmmShikuchosonCodeRow)

            ''' <summary>
            ''' The LastUpdate columns come before ShikuchosonKbn and RowVersion here, unlike the
            ''' sibling tables. This order only matters to code that reads columns by position, such
            ''' as ItemArray.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmShikuchosonCode")
                Me.Columns.Add("ShikuchosonCode", GetType(String))
                Me.Columns.Add("ShikuchosonName", GetType(String))
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("ShikuchosonKbn", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.SetPrimaryKey("Todofuken", "ShikuchosonName")
            End Sub

            ''' <summary>
            ''' The row comes back detached. Fill both key columns before
            ''' AddM_CmmShikuchosonCodeRow, since the pair identifies the row for
            ''' FindByTodofukenShikuchosonName.
            ''' </summary>
            Public Function NewM_CmmShikuchosonCodeRow() As M_CmmShikuchosonCodeRow
                Return CType(Me.NewRow(), M_CmmShikuchosonCodeRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws ArgumentException when the row is already in a table; anything
            ''' beyond that, such as duplicate key pairs, is up to how SetPrimaryKey set up the
            ''' table.
            ''' </summary>
            Public Sub AddM_CmmShikuchosonCodeRow(ByVal row As M_CmmShikuchosonCodeRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' The arguments are handed on in key order; what comes back for an absent pair is
            ''' whatever FindRow returns.
            ''' </summary>
            Public Function FindByTodofukenShikuchosonName(ByVal Todofuken As String, ByVal ShikuchosonName As String) As M_CmmShikuchosonCodeRow
                Return Me.FindRow(Todofuken, ShikuchosonName)
            End Function

        End Class

        Public Class M_CmmShikuchosonCodeRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Rows can only be made through the table's NewRow, because user code has no
            ''' DataRowBuilder to pass.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property ShikuchosonCode() As String
                Get
                    Return NStr(Me("ShikuchosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonCode") = value
                End Set
            End Property

            ''' <summary>
            ''' This reads the raw cell rather than the NStr getter, so it is the way to learn
            ''' whether a code was ever stored.
            ''' </summary>
            Public Function IsShikuchosonCodeNull() As Boolean
                Return Me.IsNull("ShikuchosonCode")
            End Function

            Public Property ShikuchosonName() As String
                Get
                    Return NStr(Me("ShikuchosonName"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonName") = value
                End Set
            End Property

            Public Property Todofuken() As String
                Get
                    Return NStr(Me("Todofuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todofuken") = value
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
            ''' Reading LastUpdateTime throws InvalidCastException when the cell is DBNull, because
            ''' the value is cast straight to Date.
            ''' </summary>
            Public Property LastUpdateTime() As Date
                Get
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Property ShikuchosonKbn() As String
                Get
                    Return NStr(Me("ShikuchosonKbn"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' The direct cast to Byte() also throws InvalidCastException on DBNull, which is what
            ''' a new row holds until RowVersion is set.
            ''' </summary>
            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
