Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiNozeishaKazoku, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiNozeishaKazokuData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with one table. The accessor below depends on the table name chosen in
        ''' the table constructor, so the two strings must match.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiNozeishaKazokuData")
            Me.Tables.Add(New M_CmmKomonsakiNozeishaKazokuDataTable())
        End Sub

        ''' <summary>
        ''' Finds the table by name on every call. A name mismatch returns Nothing instead of
        ''' throwing, so the failure appears at the caller's first use.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiNozeishaKazoku() As M_CmmKomonsakiNozeishaKazokuDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiNozeishaKazoku"), M_CmmKomonsakiNozeishaKazokuDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this constructor sets a key or constraint. Two rows with the same JimushoID,
        ''' NaibuID and KazokuID are therefore accepted, and uniqueness has to be kept by whoever
        ''' fills the table.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomonsakiNozeishaKazokuDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiNozeishaKazokuRow)

            ''' <summary>
            ''' Eleven columns, all nullable, in this order. For example, Birthday is ItemArray(5)
            ''' and JujiTsukisu is ItemArray(7); moving a line shifts every later index.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmKomonsakiNozeishaKazoku")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("KazokuID", GetType(String))
                Me.Columns.Add("Tsudukigara", GetType(String))
                Me.Columns.Add("KazokuName", GetType(String))
                Me.Columns.Add("Birthday", GetType(Date))
                Me.Columns.Add("KinmusakiName", GetType(String))
                Me.Columns.Add("JujiTsukisu", GetType(Integer))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row that is not counted in Rows until it is passed to the add
            ''' method below. The typed cast assumes the base table creates this row class.
            ''' </summary>
            Public Function NewM_CmmKomonsakiNozeishaKazokuRow() As M_CmmKomonsakiNozeishaKazokuRow
                Return CType(Me.NewRow(), M_CmmKomonsakiNozeishaKazokuRow)
            End Function

            ''' <summary>
            ''' A row can be added once. Adding it again, or adding a row already in another table,
            ''' makes Rows.Add throw ArgumentException.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiNozeishaKazokuRow(ByVal row As M_CmmKomonsakiNozeishaKazokuRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Row view whose setters write straight into the DataRow indexer. The value takes effect
        ''' in the row's current version, with no check beyond the column's type conversion.
        ''' </summary>
        Public Class M_CmmKomonsakiNozeishaKazokuRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor: rows come only from the table's NewRow path, which supplies the
            ''' DataRowBuilder.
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

            ''' <summary>
            ''' NInt handles the conversion on read. The Integer setter cannot put DBNull back, so
            ''' once set, NaibuID stays a number through this property.
            ''' </summary>
            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            ''' <summary>
            ''' KazokuID is stored as a String. Values such as "01" and "1" are different cells and
            ''' would not match in a string comparison.
            ''' </summary>
            Public Property KazokuID() As String
                Get
                    Return NStr(Me("KazokuID"))
                End Get
                Set(ByVal value As String)
                    Me("KazokuID") = value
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

            Public Property KazokuName() As String
                Get
                    Return NStr(Me("KazokuName"))
                End Get
                Set(ByVal value As String)
                    Me("KazokuName") = value
                End Set
            End Property

            ''' <summary>
            ''' Direct cast: a row without a birthday throws InvalidCastException here. Callers must
            ''' know the cell is filled, for example by checking IsNull("Birthday"), before reading.
            ''' </summary>
            Public Property Birthday() As Date
                Get
                    Return CType(Me("Birthday"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("Birthday") = value
                End Set
            End Property

            Public Property KinmusakiName() As String
                Get
                    Return NStr(Me("KinmusakiName"))
                End Get
                Set(ByVal value As String)
                    Me("KinmusakiName") = value
                End Set
            End Property

            ''' <summary>
            ''' JujiTsukisu is read through NInt like the other integer columns, unlike the Date
            ''' columns, which are cast directly.
            ''' </summary>
            Public Property JujiTsukisu() As Integer
                Get
                    Return NInt(Me("JujiTsukisu"))
                End Get
                Set(ByVal value As Integer)
                    Me("JujiTsukisu") = value
                End Set
            End Property

            ''' <summary>
            ''' Hands back the stored array itself. Editing its bytes changes the cell's contents in
            ''' place, and a DBNull cell throws on read.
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
            ''' Throws InvalidCastException while the cell is still DBNull, as it is on a newly
            ''' created row.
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
