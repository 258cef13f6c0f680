Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB06x12Meisai2, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB06x12Meisai2Data
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The set is built with its one table already attached. M_HtsB06x12Meisai2 relies on that
        ''' table being there under its name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB06x12Meisai2Data")
            Me.Tables.Add(New M_HtsB06x12Meisai2DataTable())
        End Sub

        ''' <summary>
        ''' The table is looked up by name on every call. If that name matches no table, the cast
        ''' passes Nothing through to the caller.
        ''' </summary>
        Public ReadOnly Property M_HtsB06x12Meisai2() As M_HtsB06x12Meisai2DataTable
            Get
                Return CType(Me.Tables("M_HtsB06x12Meisai2"), M_HtsB06x12Meisai2DataTable)
            End Get
        End Property

        ''' <summary>
        ''' The key columns come first here, followed by SohoGaitoKbn and a description/amount pair.
        ''' There are no date columns, so every typed getter reads through NStr, NInt or NDec except
        ''' RowVersion and LastUpdateTime.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB06x12Meisai2DataTable
            Inherits TypedDataTable(Of M_HtsB06x12Meisai2Row)

            Public Sub New()
                MyBase.New("M_HtsB06x12Meisai2")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("SohoGaitoKbn", GetType(String))
                Me.Columns.Add("TokubetsuShikenKenkyuhiNaiyo", GetType(String))
                Me.Columns.Add("TokubetsuShikenKenkyuhiGaku", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' True makes JimushoID, NaibuID and MeisaiID the primary key, so none of them may
                ' be DBNull once a row is added. A second row equal to ("C", 3, 1) in all three
                ' raises ConstraintException when added.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The returned row is detached and its columns hold defaults. It is checked against
            ''' the key only when AddM_HtsB06x12Meisai2Row is called.
            ''' </summary>
            Public Function NewM_HtsB06x12Meisai2Row() As M_HtsB06x12Meisai2Row
                Return CType(Me.NewRow(), M_HtsB06x12Meisai2Row)
            End Function

            ''' <summary>
            ''' The key constraint is enforced here. A duplicate or missing key throws, and the row
            ''' stays out of the table.
            ''' </summary>
            Public Sub AddM_HtsB06x12Meisai2Row(ByVal row As M_HtsB06x12Meisai2Row)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_HtsB06x12Meisai2Row
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Rows cannot be constructed outside the assembly. The table creates them and passes
            ''' in the DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' None of the three key columns has a raw N partner or null method. Their values are
            ''' read only through NStr and NInt.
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

            ''' <summary>
            ''' SohoGaitoKbn has a raw N property but no Set...Null method. To clear it, assign
            ''' DBNull.Value through NSohoGaitoKbn.
            ''' </summary>
            Public Property SohoGaitoKbn() As String
                Get
                    Return NStr(Me("SohoGaitoKbn"))
                End Get
                Set(ByVal value As String)
                    Me("SohoGaitoKbn") = value
                End Set
            End Property

            Public Property NSohoGaitoKbn() As Object
                Get
                    Return Me("SohoGaitoKbn")
                End Get
                Set(ByVal value As Object)
                    Me("SohoGaitoKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Reading through NStr leaves it to that helper how an empty description is returned.
            ''' NTokubetsuShikenKenkyuhiNaiyo still shows the raw DBNull.
            ''' </summary>
            Public Property TokubetsuShikenKenkyuhiNaiyo() As String
                Get
                    Return NStr(Me("TokubetsuShikenKenkyuhiNaiyo"))
                End Get
                Set(ByVal value As String)
                    Me("TokubetsuShikenKenkyuhiNaiyo") = value
                End Set
            End Property

            Public Property NTokubetsuShikenKenkyuhiNaiyo() As Object
                Get
                    Return Me("TokubetsuShikenKenkyuhiNaiyo")
                End Get
                Set(ByVal value As Object)
                    Me("TokubetsuShikenKenkyuhiNaiyo") = value
                End Set
            End Property

            Public Sub SetTokubetsuShikenKenkyuhiNaiyoNull()
                Me("TokubetsuShikenKenkyuhiNaiyo") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The amount and the description are separate columns, and nothing here requires one
            ''' when the other is set. Each can be cleared on its own with its Set...Null method.
            ''' </summary>
            Public Property TokubetsuShikenKenkyuhiGaku() As Decimal
                Get
                    Return NDec(Me("TokubetsuShikenKenkyuhiGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokubetsuShikenKenkyuhiGaku") = value
                End Set
            End Property

            Public Property NTokubetsuShikenKenkyuhiGaku() As Object
                Get
                    Return Me("TokubetsuShikenKenkyuhiGaku")
                End Get
                Set(ByVal value As Object)
                    Me("TokubetsuShikenKenkyuhiGaku") = value
                End Set
            End Property

            ''' <summary>
            ''' After this call, NTokubetsuShikenKenkyuhiGaku returns DBNull.Value.
            ''' TokubetsuShikenKenkyuhiGaku returns whatever NDec makes of it.
            ''' </summary>
            Public Sub SetTokubetsuShikenKenkyuhiGakuNull()
                Me("TokubetsuShikenKenkyuhiGaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' RowVersion is cast directly to Byte(). If the column was never filled, as on a new
            ''' row, reading it throws InvalidCastException.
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
            ''' This is a direct Date cast with no null method. An unset LastUpdateTime throws on
            ''' read.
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
