Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiBank, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiBankData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set under the name CmmKomonsakiBankData with its one table.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiBankData")
            Me.Tables.Add(New M_CmmKomonsakiBankDataTable())
        End Sub

        Public ReadOnly Property M_CmmKomonsakiBank() As M_CmmKomonsakiBankDataTable
            Get
                ' The name must match MyBase.New in M_CmmKomonsakiBankDataTable, or Tables returns
                ' Nothing.
                Return CType(Me.Tables("M_CmmKomonsakiBank"), M_CmmKomonsakiBankDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Rows are keyed by JimushoID, NaibuID and BankID. NaibuID is the only Integer column
        ''' among all four tables, and it sits in the middle of the key.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomonsakiBankDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiBankRow)

            Public Sub New()
                MyBase.New("M_CmmKomonsakiBank")
                Me.Columns.Add("JimushoID", GetType(String))
                ' The column is typed Integer, so the setter and FindByJimushoIDNaibuIDBankID both
                ' take an Integer rather than a string.
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("BankID", GetType(String))
                Me.Columns.Add("BankName", GetType(String))
                Me.Columns.Add("ShitenName", GetType(String))
                Me.Columns.Add("YokinShubetsu", GetType(String))
                Me.Columns.Add("KozaCode", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The key columns are named in the same order that FindByJimushoIDNaibuIDBankID
                ' passes its arguments to FindRow.
                Me.SetPrimaryKey("JimushoID", "NaibuID", "BankID")
            End Sub

            ''' <summary>
            ''' Returns a detached row. Its key cells start as DBNull, so set all three before
            ''' adding it or searching for it.
            ''' </summary>
            Public Function NewM_CmmKomonsakiBankRow() As M_CmmKomonsakiBankRow
                Return CType(Me.NewRow(), M_CmmKomonsakiBankRow)
            End Function

            Public Sub AddM_CmmKomonsakiBankRow(ByVal row As M_CmmKomonsakiBankRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' For example, ("J1", 3, "B1") is passed to FindRow as JimushoID "J1", NaibuID 3 and
            ''' BankID "B1", which follows the key order and keeps NaibuID an Integer to match its
            ''' column.
            ''' </summary>
            Public Function FindByJimushoIDNaibuIDBankID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal BankID As String) As M_CmmKomonsakiBankRow
                Return Me.FindRow(JimushoID, NaibuID, BankID)
            End Function

        End Class

        Public Class M_CmmKomonsakiBankRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows come only from the table's builder through NewM_CmmKomonsakiBankRow.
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

            Public Property NaibuID() As Integer
                Get
                    ' The Integer key is read through NInt instead of a direct cast; CType of
                    ' DBNull to Integer would throw InvalidCastException.
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property BankID() As String
                Get
                    Return NStr(Me("BankID"))
                End Get
                Set(ByVal value As String)
                    Me("BankID") = value
                End Set
            End Property

            Public Property BankName() As String
                Get
                    Return NStr(Me("BankName"))
                End Get
                Set(ByVal value As String)
                    Me("BankName") = value
                End Set
            End Property

            Public Property ShitenName() As String
                Get
                    Return NStr(Me("ShitenName"))
                End Get
                Set(ByVal value As String)
                    Me("ShitenName") = value
                End Set
            End Property

            Public Property YokinShubetsu() As String
                Get
                    Return NStr(Me("YokinShubetsu"))
                End Get
                Set(ByVal value As String)
                    Me("YokinShubetsu") = value
                End Set
            End Property

            Public Property KozaCode() As String
                Get
                    Return NStr(Me("KozaCode"))
                End Get
                Set(ByVal value As String)
                    Me("KozaCode") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' This is a direct cast, so a row whose RowVersion is DBNull throws when read.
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
                    ' This is a direct cast to Date; reading before the cell is set or loaded
                    ' throws InvalidCastException.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
