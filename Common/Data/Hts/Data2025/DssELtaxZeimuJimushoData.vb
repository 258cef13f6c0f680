Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_DssELtaxZeimuJimusho, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class DssELtaxZeimuJimushoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates its single table in the constructor, so the set never exists without it. The
        ''' name given to the base becomes DataSetName.
        ''' </summary>
        Public Sub New()
            MyBase.New("DssELtaxZeimuJimushoData")
            Me.Tables.Add(New M_DssELtaxZeimuJimushoDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name, which must match the name in the table constructor. If they
        ''' differ, the lookup returns Nothing.
        ''' </summary>
        Public ReadOnly Property M_DssELtaxZeimuJimusho() As M_DssELtaxZeimuJimushoDataTable
            Get
                Return CType(Me.Tables("M_DssELtaxZeimuJimusho"), M_DssELtaxZeimuJimushoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_DssELtaxZeimuJimushoDataTable
            Inherits TypedDataTable(Of M_DssELtaxZeimuJimushoRow)

            ''' <summary>
            ''' The column order here fixes the order of ItemArray. Every column allows DBNull until
            ''' it is set. No key is declared, so the table accepts duplicate JimushoID values.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_DssELtaxZeimuJimusho")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("ChihoKokyoCode", GetType(String))
                Me.Columns.Add("ZeimuJimushoCode", GetType(String))
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("ToriatsukaiShichoName", GetType(String))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("RowVersion", GetType(Byte()))
            End Sub

            ''' <summary>
            ''' Returns a detached row that has this table's columns. It belongs to the table only
            ''' after AddM_DssELtaxZeimuJimushoRow.
            ''' </summary>
            Public Function NewM_DssELtaxZeimuJimushoRow() As M_DssELtaxZeimuJimushoRow
                Return CType(Me.NewRow(), M_DssELtaxZeimuJimushoRow)
            End Function

            ''' <summary>
            ''' A row that is already in a table makes Rows.Add throw an ArgumentException.
            ''' </summary>
            Public Sub AddM_DssELtaxZeimuJimushoRow(ByVal row As M_DssELtaxZeimuJimushoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Each property maps onto the column with the same name. Renaming one without its column
        ''' breaks it at run time.
        ''' </summary>
        Public Class M_DssELtaxZeimuJimushoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows come only from NewM_DssELtaxZeimuJimushoRow.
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
                    ' A plain cast from DBNull to Date throws InvalidCastException, so
                    ' LastUpdateTime must hold a value before it is read.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' Like LastUpdateTime, this cast throws on a row whose RowVersion is still
                    ' DBNull.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
