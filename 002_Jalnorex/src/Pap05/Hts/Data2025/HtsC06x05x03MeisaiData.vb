Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC06x05x03Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC06x05x03MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Both names matter: the DataSet is named here, and the table constructor passes
        ''' "M_HtsC06x05x03Meisai". The M_HtsC06x05x03Meisai property looks the table up by that
        ''' exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC06x05x03MeisaiData")
            Me.Tables.Add(New M_HtsC06x05x03MeisaiDataTable())
        End Sub

        Public ReadOnly Property M_HtsC06x05x03Meisai() As M_HtsC06x05x03MeisaiDataTable
            Get
                ' This is a lookup by name. If the table were removed or renamed, Tables(...)
                ' returns Nothing and the CType passes Nothing on, so callers get Nothing instead
                ' of an exception.
                Return CType(Me.Tables("M_HtsC06x05x03Meisai"), M_HtsC06x05x03MeisaiDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsC06x05x03MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsC06x05x03MeisaiRow)

            ''' <summary>
            ''' No column gets a DefaultValue, so every column of a fresh row holds DBNull until it
            ''' is set. The types given here decide what the typed setters and the N-prefixed Object
            ''' setters are allowed to store.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsC06x05x03Meisai")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("KyuyoGaku", GetType(Decimal))
                Me.Columns.Add("Biko", GetType(String))
                Me.Columns.Add("KimatsuJugyosha", GetType(Decimal))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("JigyoYoshikiKbn", GetType(String))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("JigyoshoName", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' The True flag makes these four columns the table's primary key, which also makes
                ' them refuse DBNull. Rows may share JimushoID, NaibuID and JigyoYoshikiKbn and
                ' differ only in MeisaiID. For example, keys (J1, 1, K1, 1) and (J1, 1, K1, 2) can
                ' coexist. Adding a second (J1, 1, K1, 1) throws ConstraintException while
                ' constraints are enforced.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("JigyoYoshikiKbn"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The cast works only if TypedDataTable builds rows of M_HtsC06x05x03MeisaiRow. The
            ''' returned row is detached, with DBNull in every column, and joins the table only
            ''' through AddM_HtsC06x05x03MeisaiRow.
            ''' </summary>
            Public Function NewM_HtsC06x05x03MeisaiRow() As M_HtsC06x05x03MeisaiRow
                Return CType(Me.NewRow(), M_HtsC06x05x03MeisaiRow)
            End Function

            ''' <summary>
            ''' Set all four key columns before calling this. A DBNull key value throws
            ''' NoNullAllowedException, a repeated key throws ConstraintException, and in either
            ''' case the row is not added.
            ''' </summary>
            Public Sub AddM_HtsC06x05x03MeisaiRow(ByVal row As M_HtsC06x05x03MeisaiRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Rows.Remove takes the row out of the collection outright rather than marking it
            ''' Deleted. The table's change tracking therefore keeps no pending deletion for it. Use
            ''' the row's Delete method when a removal must show up as a change.
            ''' </summary>
            Public Sub RemoveM_HtsC06x05x03MeisaiRow(ByVal row As M_HtsC06x05x03MeisaiRow)
                Me.Rows.Remove(row)
            End Sub

        End Class

        Public Class M_HtsC06x05x03MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' This constructor is Friend, so only code in this assembly can build rows from a
            ''' DataRowBuilder. Callers get rows from NewM_HtsC06x05x03MeisaiRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' The String, Decimal and Integer getters pass the column value through NStr,
                    ' NDec or NInt. LastUpdateTime and RowVersion use a plain CType, so those two
                    ' are the ones that need a null check before reading.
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
                    ' CType on a DBNull value throws InvalidCastException. Call
                    ' IsLastUpdateTimeNull first on a row whose LastUpdateTime may be unset, such
                    ' as one fresh from NewM_HtsC06x05x03MeisaiRow.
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

            Public Property KyuyoGaku() As Decimal
                Get
                    ' The getter hands the raw value to NDec. To tell a null amount from a stored
                    ' one, read NKyuyoGaku and compare it with DBNull.Value.
                    Return NDec(Me("KyuyoGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KyuyoGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' The getter returns the stored object as it is, which may be DBNull.Value. The setter
            ''' accepts any object; the row converts it to Decimal on assignment and throws
            ''' ArgumentException when it cannot, for example for the text "abc".
            ''' </summary>
            Public Property NKyuyoGaku() As Object
                Get
                    Return Me("KyuyoGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KyuyoGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' This is how to clear KyuyoGaku, since the Decimal setter can only store a number.
            ''' </summary>
            Public Sub SetKyuyoGakuNull()
                Me("KyuyoGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property Biko() As String
                Get
                    Return NStr(Me("Biko"))
                End Get
                Set(ByVal value As String)
                    Me("Biko") = value
                End Set
            End Property

            ''' <summary>
            ''' This gives raw access to Biko, including DBNull.Value, for callers that pass column
            ''' values through without going via NStr.
            ''' </summary>
            Public Property NBiko() As Object
                Get
                    Return Me("Biko")
                End Get
                Set(ByVal value As Object)
                    Me("Biko") = value
                End Set
            End Property

            Public Function IsBikoNull() As Boolean
                Return Me.IsNull("Biko")
            End Function

            Public Sub SetBikoNull()
                Me("Biko") = Global.System.Convert.DBNull
            End Sub

            Public Property KimatsuJugyosha() As Decimal
                Get
                    Return NDec(Me("KimatsuJugyosha"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KimatsuJugyosha") = value
                End Set
            End Property

            ''' <summary>
            ''' This has the same raw access as NKyuyoGaku. Comparing the value with DBNull.Value is
            ''' how a null KimatsuJugyosha is detected, and assigning DBNull.Value clears it.
            ''' </summary>
            Public Property NKimatsuJugyosha() As Object
                Get
                    Return Me("KimatsuJugyosha")
                End Get
                Set(ByVal value As Object)
                    Me("KimatsuJugyosha") = value
                End Set
            End Property

            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    ' JimushoID is part of the key. Once the row is in the table, changing it so
                    ' that all four key columns match another row throws ConstraintException, and
                    ' assigning Nothing or DBNull is refused.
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

            Public Property JigyoYoshikiKbn() As String
                Get
                    Return NStr(Me("JigyoYoshikiKbn"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoYoshikiKbn") = value
                End Set
            End Property

            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    ' MeisaiID is the key column that separates detail rows sharing the other
                    ' three key values. Changing it to a number another such row already uses
                    ' throws ConstraintException.
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property JigyoshoName() As String
                Get
                    Return NStr(Me("JigyoshoName"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoshoName") = value
                End Set
            End Property

            Public Property NJigyoshoName() As Object
                Get
                    Return Me("JigyoshoName")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoshoName") = value
                End Set
            End Property

            Public Function IsJigyoshoNameNull() As Boolean
                Return Me.IsNull("JigyoshoName")
            End Function

            Public Sub SetJigyoshoNameNull()
                Me("JigyoshoName") = Global.System.Convert.DBNull
            End Sub

            Public Property Address() As String
                Get
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Property NAddress() As Object
                Get
                    Return Me("Address")
                End Get
                Set(ByVal value As Object)
                    Me("Address") = value
                End Set
            End Property

            Public Function IsAddressNull() As Boolean
                Return Me.IsNull("Address")
            End Function

            Public Sub SetAddressNull()
                Me("Address") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' CType on DBNull throws InvalidCastException, so check IsRowVersionNull
                    ' before reading a row whose RowVersion may be unset.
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

        End Class

    End Class

End Namespace
