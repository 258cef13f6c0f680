Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiKabunushiDozoku, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiKabunushiDozokuData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Adds the set's only table at construction, so M_CmmKomonsakiKabunushiDozoku exists as
        ''' soon as the set does. The base name becomes DataSetName, which is also the XML root
        ''' element name.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiKabunushiDozokuData")
            Me.Tables.Add(New M_CmmKomonsakiKabunushiDozokuDataTable())
        End Sub

        ''' <summary>
        ''' Finds the table by the name its constructor gives it. If the table is missing, Tables
        ''' returns Nothing and this property returns Nothing without a cast error.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiKabunushiDozoku() As M_CmmKomonsakiKabunushiDozokuDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiKabunushiDozoku"), M_CmmKomonsakiKabunushiDozokuDataTable)
            End Get
        End Property

        ''' <summary>
        ''' No key or constraint is declared, and every column allows DBNull with DBNull as its
        ''' default. Nothing here stops two rows from sharing JimushoID, NaibuID and KabunushiCode,
        ''' so callers must prevent that themselves.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomonsakiKabunushiDozokuDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiKabunushiDozokuRow)

            Public Sub New()
                MyBase.New("M_CmmKomonsakiKabunushiDozoku")
                ' The name strings must match the row properties exactly, because both look
                ' columns up by name. A typo fails only at run time, with an ArgumentException
                ' from the indexer.
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("KabunushiCode", GetType(String))
                Me.Columns.Add("KabunushiOrder", GetType(Integer))
                Me.Columns.Add("KabunushiName", GetType(String))
                Me.Columns.Add("KabunushiKbn", GetType(String))
                Me.Columns.Add("DozokuKaishaKbn", GetType(String))
                ' Kingaku and Kabusu are Decimal and KyojuKbn is Boolean. A value written through
                ' an untyped N property must be convertible to these types, or DBNull.Value, or
                ' the row throws when it stores it.
                Me.Columns.Add("Kingaku", GetType(Decimal))
                Me.Columns.Add("Kabusu", GetType(Decimal))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("KyojuKbn", GetType(Boolean))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("Tsudukigara", GetType(String))
                Me.Columns.Add("Address1", GetType(String))
                Me.Columns.Add("Address2", GetType(String))
                ' RowVersion and LastUpdateTime start as DBNull in a new row, and their getters
                ' cast without checking for null.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' The row has the table's schema but stays detached, and out of Rows, until
            ''' AddM_CmmKomonsakiKabunushiDozokuRow is called. The cast works only if the
            ''' TypedDataTable base makes NewRow create this row type.
            ''' </summary>
            Public Function NewM_CmmKomonsakiKabunushiDozokuRow() As M_CmmKomonsakiKabunushiDozokuRow
                Return CType(Me.NewRow(), M_CmmKomonsakiKabunushiDozokuRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws if the row already belongs to this table or to another one. After a
            ''' successful add, the row's RowState is Added.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiKabunushiDozokuRow(ByVal row As M_CmmKomonsakiKabunushiDozokuRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKomonsakiKabunushiDozokuRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, so outside code cannot create
            ''' rows directly. It must go through NewM_CmmKomonsakiKabunushiDozokuRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The typed getters pass the raw value through NStr, NInt, NDec or NBool before
            ''' returning it. The setters write straight to the column, converted to the column's
            ''' type.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' Each N-prefixed property returns the stored object unchanged, so DBNull.Value
            ''' reaches the caller as it is. Its setter takes any object, which lets a caller clear
            ''' the column with DBNull.Value or copy a raw value from another row.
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
            ''' NaibuID is an Integer column, so a value written here is converted to Integer when
            ''' stored. For example, a boxed Long 5 would be stored as 5, while a value that cannot
            ''' convert makes the row throw.
            ''' </summary>
            Public Property NNaibuID() As Object
                Get
                    Return Me("NaibuID")
                End Get
                Set(ByVal value As Object)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property KabunushiCode() As String
                Get
                    Return NStr(Me("KabunushiCode"))
                End Get
                Set(ByVal value As String)
                    Me("KabunushiCode") = value
                End Set
            End Property

            Public Property NKabunushiCode() As Object
                Get
                    Return Me("KabunushiCode")
                End Get
                Set(ByVal value As Object)
                    Me("KabunushiCode") = value
                End Set
            End Property

            ''' <summary>
            ''' KabunushiOrder is an Integer column that the table itself does not keep unique or in
            ''' sequence. Any ordering by it is up to the callers.
            ''' </summary>
            Public Property KabunushiOrder() As Integer
                Get
                    Return NInt(Me("KabunushiOrder"))
                End Get
                Set(ByVal value As Integer)
                    Me("KabunushiOrder") = value
                End Set
            End Property

            Public Property NKabunushiOrder() As Object
                Get
                    Return Me("KabunushiOrder")
                End Get
                Set(ByVal value As Object)
                    Me("KabunushiOrder") = value
                End Set
            End Property

            Public Property KabunushiName() As String
                Get
                    Return NStr(Me("KabunushiName"))
                End Get
                Set(ByVal value As String)
                    Me("KabunushiName") = value
                End Set
            End Property

            Public Property NKabunushiName() As Object
                Get
                    Return Me("KabunushiName")
                End Get
                Set(ByVal value As Object)
                    Me("KabunushiName") = value
                End Set
            End Property

            Public Property KabunushiKbn() As String
                Get
                    Return NStr(Me("KabunushiKbn"))
                End Get
                Set(ByVal value As String)
                    Me("KabunushiKbn") = value
                End Set
            End Property

            Public Property NKabunushiKbn() As Object
                Get
                    Return Me("KabunushiKbn")
                End Get
                Set(ByVal value As Object)
                    Me("KabunushiKbn") = value
                End Set
            End Property

            Public Property DozokuKaishaKbn() As String
                Get
                    Return NStr(Me("DozokuKaishaKbn"))
                End Get
                Set(ByVal value As String)
                    Me("DozokuKaishaKbn") = value
                End Set
            End Property

            Public Property NDozokuKaishaKbn() As Object
                Get
                    Return Me("DozokuKaishaKbn")
                End Get
                Set(ByVal value As Object)
                    Me("DozokuKaishaKbn") = value
                End Set
            End Property

            Public Property Kingaku() As Decimal
                Get
                    Return NDec(Me("Kingaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Kingaku") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns DBNull.Value when Kingaku is unset, whereas the Decimal getter hands the
            ''' value to NDec first. Use this property when an unset amount must stay
            ''' distinguishable from a stored one.
            ''' </summary>
            Public Property NKingaku() As Object
                Get
                    Return Me("Kingaku")
                End Get
                Set(ByVal value As Object)
                    Me("Kingaku") = value
                End Set
            End Property

            Public Property Kabusu() As Decimal
                Get
                    Return NDec(Me("Kabusu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Kabusu") = value
                End Set
            End Property

            Public Property NKabusu() As Object
                Get
                    Return Me("Kabusu")
                End Get
                Set(ByVal value As Object)
                    Me("Kabusu") = value
                End Set
            End Property

            ''' <summary>
            ''' ZipCode, KyojuKbn and Tel have no untyped N twin. Reading or writing them as raw
            ''' objects, DBNull.Value included, has to go through the row indexer by column name.
            ''' </summary>
            Public Property ZipCode() As String
                Get
                    Return NStr(Me("ZipCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZipCode") = value
                End Set
            End Property

            ''' <summary>
            ''' KyojuKbn is a Boolean column that starts as DBNull in a new row. The getter passes
            ''' it through NBool, and the setter always stores True or False.
            ''' </summary>
            Public Property KyojuKbn() As Boolean
                Get
                    Return NBool(Me("KyojuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KyojuKbn") = value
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

            Public Property Tsudukigara() As String
                Get
                    Return NStr(Me("Tsudukigara"))
                End Get
                Set(ByVal value As String)
                    Me("Tsudukigara") = value
                End Set
            End Property

            Public Property NTsudukigara() As Object
                Get
                    Return Me("Tsudukigara")
                End Get
                Set(ByVal value As Object)
                    Me("Tsudukigara") = value
                End Set
            End Property

            Public Property Address1() As String
                Get
                    Return NStr(Me("Address1"))
                End Get
                Set(ByVal value As String)
                    Me("Address1") = value
                End Set
            End Property

            Public Property NAddress1() As Object
                Get
                    Return Me("Address1")
                End Get
                Set(ByVal value As Object)
                    Me("Address1") = value
                End Set
            End Property

            Public Property Address2() As String
                Get
                    Return NStr(Me("Address2"))
                End Get
                Set(ByVal value As String)
                    Me("Address2") = value
                End Set
            End Property

            Public Property NAddress2() As Object
                Get
                    Return Me("Address2")
                End Get
                Set(ByVal value As Object)
                    Me("Address2") = value
                End Set
            End Property

            ''' <summary>
            ''' The cast has no null check, so reading this before RowVersion is set throws
            ''' InvalidCastException. That happens on a new row or when the source held null. Check
            ''' row.IsNull("RowVersion") first when the value may be missing.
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
            ''' Converting DBNull.Value to Date throws, so LastUpdateTime must be set, or loaded
            ''' with a value, before this getter is read.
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
