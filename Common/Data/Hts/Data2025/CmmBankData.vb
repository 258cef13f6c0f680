Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmBank, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmBankData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set and adds its only table under the name that the property below uses for
        ''' the lookup.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmBankData")
            Me.Tables.Add(New M_CmmBankDataTable())
        End Sub

        Public ReadOnly Property M_CmmBank() As M_CmmBankDataTable
            Get
                ' The lookup is by name and returns Nothing, not an error, if this string and the
                ' table's own name ever differ.
                Return CType(Me.Tables("M_CmmBank"), M_CmmBankDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmBankDataTable
            Inherits TypedDataTable(Of M_CmmBankRow)

            ''' <summary>
            ''' Declares five columns and no key or unique constraint. Two rows with the same
            ''' BankKyodoCode or BankName are therefore both accepted by this table.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmBank")
                Me.Columns.Add("BankName", GetType(String))
                Me.Columns.Add("BankKyodoCode", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            Public Function NewM_CmmBankRow() As M_CmmBankRow
                ' The cast throws InvalidCastException unless the base table creates rows of this
                ' type. The row stays detached, with DBNull fields, until AddM_CmmBankRow.
                Return CType(Me.NewRow(), M_CmmBankRow)
            End Function

            Public Sub AddM_CmmBankRow(ByVal row As M_CmmBankRow)
                ' Throws ArgumentException if the row already belongs to this table or another
                ' one.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmBankRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property BankName() As String
                Get
                    Return NStr(Me("BankName"))
                End Get
                Set(ByVal value As String)
                    Me("BankName") = value
                End Set
            End Property

            Public Property BankKyodoCode() As String
                Get
                    Return NStr(Me("BankKyodoCode"))
                End Get
                Set(ByVal value As String)
                    Me("BankKyodoCode") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' Direct cast: reading RowVersion while it is DBNull throws
                    ' InvalidCastException, unlike the string properties read through NStr.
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
                    ' Reading an unset LastUpdateTime throws for the same reason. Assigning
                    ' Nothing to the setter stores Date.MinValue.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
