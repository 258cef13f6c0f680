Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB16x07, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB16x07Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with a single table; the M_HtsB16x07 property below finds that table
        ''' again by the name the table's constructor passes to its base.
        ''' </summary>
        Public Sub New()
            ' This name becomes the DataSetName, which ADO.NET also uses as the root element name
            ' when the set is written to or read from XML.
            MyBase.New("HtsB16x07Data")
            Me.Tables.Add(New M_HtsB16x07DataTable())
        End Sub

        Public ReadOnly Property M_HtsB16x07() As M_HtsB16x07DataTable
            Get
                ' This looks the table up by name, so it must match the name given in the table
                ' constructor; if the two drift apart, the lookup returns Nothing and callers fail
                ' later with a NullReferenceException.
                Return CType(Me.Tables("M_HtsB16x07"), M_HtsB16x07DataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsB16x07DataTable
            Inherits TypedDataTable(Of M_HtsB16x07Row)

            Public Sub New()
                MyBase.New("M_HtsB16x07")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("ChihoKokyoCode", GetType(String))
                Me.Columns.Add("ZeimuJimushoCode", GetType(String))
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("ToriatsukaiShichoName", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("TokiShutokuGakuTotal", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' Passing True makes this pair the table's primary key, so neither column accepts
                ' DBNull and Rows.Add rejects repeats: with ("A",1) and ("A",2) present, ("B",1)
                ' is accepted but ("A",1) throws ConstraintException.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID")}, True))
            End Sub

            ''' <summary>
            ''' Returns a detached row whose columns are all DBNull. The cast succeeds only if the
            ''' base table builds rows of this type. Set JimushoID and NaibuID before adding the
            ''' row, because the key check runs when it is added.
            ''' </summary>
            Public Function NewM_HtsB16x07Row() As M_HtsB16x07Row
                Return CType(Me.NewRow(), M_HtsB16x07Row)
            End Function

            ''' <summary>
            ''' Adding checks the key constraint and throws if it is broken. A row that already
            ''' belongs to a table is also refused with an exception.
            ''' </summary>
            Public Sub AddM_HtsB16x07Row(ByVal row As M_HtsB16x07Row)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB16x07Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend keeps construction inside this assembly, so callers obtain rows through
            ''' NewM_HtsB16x07Row rather than building them.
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

            Public Property ChihoKokyoCode() As String
                Get
                    Return NStr(Me("ChihoKokyoCode"))
                End Get
                Set(ByVal value As String)
                    Me("ChihoKokyoCode") = value
                End Set
            End Property

            Public Property ZeimuJimushoCode() As String
                Get
                    Return NStr(Me("ZeimuJimushoCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZeimuJimushoCode") = value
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

            Public Property ToriatsukaiShichoName() As String
                Get
                    Return NStr(Me("ToriatsukaiShichoName"))
                End Get
                Set(ByVal value As String)
                    Me("ToriatsukaiShichoName") = value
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

            Public Property TokiShutokuGakuTotal() As Decimal
                Get
                    ' Nothing in this set adds this total up from the Meisai rows; it holds
                    ' whatever value a caller or loader stores.
                    Return NDec(Me("TokiShutokuGakuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokiShutokuGakuTotal") = value
                End Set
            End Property

            ''' <summary>
            ''' Exposes the raw cell, so DBNull is passed through in both directions instead of
            ''' going through NDec. Compare it with DBNull.Value to tell an empty total from a
            ''' stored one, since this column has no IsNull helper.
            ''' </summary>
            Public Property NTokiShutokuGakuTotal() As Object
                Get
                    Return Me("TokiShutokuGakuTotal")
                End Get
                Set(ByVal value As Object)
                    Me("TokiShutokuGakuTotal") = value
                End Set
            End Property

            Public Sub SetTokiShutokuGakuTotalNull()
                Me("TokiShutokuGakuTotal") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' CType throws InvalidCastException when the cell is DBNull, for example on a
                    ' row fresh from NewM_HtsB16x07Row before any version has been loaded.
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

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' This throws InvalidCastException on DBNull, so check IsLastUpdateTimeNull
                    ' before reading a row that may not yet carry this stamp.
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
