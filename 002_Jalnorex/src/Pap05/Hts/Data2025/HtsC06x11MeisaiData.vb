Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC06x11Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC06x11MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Sets the DataSet's name and adds its one table. The M_HtsC06x11Meisai property finds
        ''' that table by name, so it has to be added here before any caller reads it.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC06x11MeisaiData")
            Me.Tables.Add(New M_HtsC06x11MeisaiDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by the literal "M_HtsC06x11Meisai", which must match the name the
        ''' table constructor passes to its base. On a mismatch the collection returns Nothing and
        ''' CType passes Nothing through, so the caller fails later with a NullReferenceException
        ''' instead of failing here.
        ''' </summary>
        Public ReadOnly Property M_HtsC06x11Meisai() As M_HtsC06x11MeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsC06x11Meisai"), M_HtsC06x11MeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' To add a row, create it with NewM_HtsC06x11MeisaiRow, fill it through the typed row
        ''' properties, then attach it with AddM_HtsC06x11MeisaiRow. The key constraint is checked
        ''' only at that attach step.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsC06x11MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsC06x11MeisaiRow)

            ''' <summary>
            ''' Columns.Add appends, so this order fixes each column's ordinal for any code that
            ''' reads by index. No column gets a default value, so a new row starts with DBNull in
            ''' every column.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsC06x11Meisai")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("JigyoNendoDateFrom", GetType(Date))
                Me.Columns.Add("JigyoNendoDateTo", GetType(Date))
                Me.Columns.Add("ChoseimaeKessonYokukiKurikoshi", GetType(Decimal))
                Me.Columns.Add("KessonJogaiGaku", GetType(Decimal))
                Me.Columns.Add("SashihikKessonYokukiKurikoshi", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("JigyoYoshikiKbn", GetType(String))
                ' The True argument makes these four columns the primary key, which also forbids
                ' DBNull in them. For example, (J1, 5, K, 1) and (J1, 5, L, 1) can both be added
                ' because JigyoYoshikiKbn differs, but a second (J1, 5, K, 1) throws
                ' ConstraintException on Add. The row class has no typed property for
                ' JigyoYoshikiKbn, so it is set through the row indexer, and a row added with it
                ' still DBNull is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("JigyoYoshikiKbn"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The row comes back detached, with every column DBNull, and is not in Rows until it
            ''' is added. CType throws InvalidCastException if NewRow yields a row of another class.
            ''' </summary>
            Public Function NewM_HtsC06x11MeisaiRow() As M_HtsC06x11MeisaiRow
                Return CType(Me.NewRow(), M_HtsC06x11MeisaiRow)
            End Function

            ''' <summary>
            ''' Set all four key columns first, because Rows.Add checks them. A row that already
            ''' belongs to a table makes this throw ArgumentException.
            ''' </summary>
            Public Sub AddM_HtsC06x11MeisaiRow(ByVal row As M_HtsC06x11MeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Value-type getters cannot return null, so each date and amount column is paired with an
        ''' N-prefixed Object property and IsXNull/SetXNull helpers that work on DBNull directly.
        ''' </summary>
        Public Class M_HtsC06x11MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so code outside this assembly cannot construct a row and gets one from
            ''' NewM_HtsC06x11MeisaiRow instead.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' This is a key column, so it needs a non-null value before Add, and assigning DBNull
            ''' to it while the row is in the table throws.
            ''' </summary>
            Public Property JimushoID() As String
                Get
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
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property JigyoNendoDateFrom() As Date
                Get
                    ' CType of DBNull to Date throws InvalidCastException, so call
                    ' IsJigyoNendoDateFromNull or read NJigyoNendoDateFrom when the date may be
                    ' unset.
                    Return CType(Me("JigyoNendoDateFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("JigyoNendoDateFrom") = value
                End Set
            End Property

            ''' <summary>
            ''' Returns DBNull.Value for an unset column and accepts DBNull.Value to clear it. Any
            ''' other value is converted to Date by the column, and one it cannot convert makes the
            ''' assignment throw.
            ''' </summary>
            Public Property NJigyoNendoDateFrom() As Object
                Get
                    Return Me("JigyoNendoDateFrom")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoNendoDateFrom") = value
                End Set
            End Property

            Public Function IsJigyoNendoDateFromNull() As Boolean
                Return Me.IsNull("JigyoNendoDateFrom")
            End Function

            ''' <summary>
            ''' Needed because the Date setter cannot express "empty": assigning Nothing to
            ''' JigyoNendoDateFrom stores Date's default value, after which IsJigyoNendoDateFromNull
            ''' returns False.
            ''' </summary>
            Public Sub SetJigyoNendoDateFromNull()
                Me("JigyoNendoDateFrom") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoNendoDateTo() As Date
                Get
                    ' Like the start date, this throws InvalidCastException on DBNull, so guard it
                    ' with IsJigyoNendoDateToNull.
                    Return CType(Me("JigyoNendoDateTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("JigyoNendoDateTo") = value
                End Set
            End Property

            Public Property NJigyoNendoDateTo() As Object
                Get
                    Return Me("JigyoNendoDateTo")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoNendoDateTo") = value
                End Set
            End Property

            Public Function IsJigyoNendoDateToNull() As Boolean
                Return Me.IsNull("JigyoNendoDateTo")
            End Function

            Public Sub SetJigyoNendoDateToNull()
                Me("JigyoNendoDateTo") = Global.System.Convert.DBNull
            End Sub

            Public Property ChoseimaeKessonYokukiKurikoshi() As Decimal
                Get
                    ' Unlike the Date getters, this goes through NDec, so NDec decides what an
                    ' unset amount reads as. Use IsChoseimaeKessonYokukiKurikoshiNull to tell an
                    ' unset amount from a stored one.
                    Return NDec(Me("ChoseimaeKessonYokukiKurikoshi"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ChoseimaeKessonYokukiKurikoshi") = value
                End Set
            End Property

            Public Property NChoseimaeKessonYokukiKurikoshi() As Object
                Get
                    Return Me("ChoseimaeKessonYokukiKurikoshi")
                End Get
                Set(ByVal value As Object)
                    Me("ChoseimaeKessonYokukiKurikoshi") = value
                End Set
            End Property

            Public Function IsChoseimaeKessonYokukiKurikoshiNull() As Boolean
                Return Me.IsNull("ChoseimaeKessonYokukiKurikoshi")
            End Function

            Public Sub SetChoseimaeKessonYokukiKurikoshiNull()
                ' After this call, IsChoseimaeKessonYokukiKurikoshiNull returns True. Assigning 0
                ' through the Decimal property instead stores zero, and it returns False.
                Me("ChoseimaeKessonYokukiKurikoshi") = Global.System.Convert.DBNull
            End Sub

            Public Property KessonJogaiGaku() As Decimal
                Get
                    Return NDec(Me("KessonJogaiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KessonJogaiGaku") = value
                End Set
            End Property

            Public Property NKessonJogaiGaku() As Object
                Get
                    Return Me("KessonJogaiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("KessonJogaiGaku") = value
                End Set
            End Property

            Public Function IsKessonJogaiGakuNull() As Boolean
                Return Me.IsNull("KessonJogaiGaku")
            End Function

            Public Sub SetKessonJogaiGakuNull()
                Me("KessonJogaiGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' No member of this row derives this amount from the other two, so code that fills the
            ''' row sets all three separately.
            ''' </summary>
            Public Property SashihikKessonYokukiKurikoshi() As Decimal
                Get
                    Return NDec(Me("SashihikKessonYokukiKurikoshi"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikKessonYokukiKurikoshi") = value
                End Set
            End Property

            Public Property NSashihikKessonYokukiKurikoshi() As Object
                Get
                    Return Me("SashihikKessonYokukiKurikoshi")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikKessonYokukiKurikoshi") = value
                End Set
            End Property

            Public Function IsSashihikKessonYokukiKurikoshiNull() As Boolean
                Return Me.IsNull("SashihikKessonYokukiKurikoshi")
            End Function

            Public Sub SetSashihikKessonYokukiKurikoshiNull()
                Me("SashihikKessonYokukiKurikoshi") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' This class has no IsNull helper for RowVersion, and CType of DBNull to
                    ' Byte() throws InvalidCastException. On a row whose RowVersion was never set,
                    ' check IsNull("RowVersion") before reading.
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
                    ' Throws InvalidCastException while the column is DBNull, which is the state
                    ' of a new row until this is assigned.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
