Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_DssELtaxNozeishaZeimokuInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class DssELtaxNozeishaZeimokuInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Sets the DataSet name and adds its one table, so M_DssELtaxNozeishaZeimokuInfo is
        ''' available at once.
        ''' </summary>
        Public Sub New()
            MyBase.New("DssELtaxNozeishaZeimokuInfoData")
            Me.Tables.Add(New M_DssELtaxNozeishaZeimokuInfoDataTable())
        End Sub

        Public ReadOnly Property M_DssELtaxNozeishaZeimokuInfo() As M_DssELtaxNozeishaZeimokuInfoDataTable
            Get
                ' Looks up the table by name. The string has to match the table constructor's, or
                ' the property returns Nothing.
                Return CType(Me.Tables("M_DssELtaxNozeishaZeimokuInfo"), M_DssELtaxNozeishaZeimokuInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_DssELtaxNozeishaZeimokuInfoDataTable
            Inherits TypedDataTable(Of M_DssELtaxNozeishaZeimokuInfoRow)

            ''' <summary>
            ''' Sixteen columns in all, with no key declared. JimushoID and NaibuID are not enforced
            ''' as unique, and the table has no Find method.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_DssELtaxNozeishaZeimokuInfo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("ChihoKokyoCode", GetType(String))
                Me.Columns.Add("ZeimuJimushoCode", GetType(String))
                Me.Columns.Add("ShozokuCode", GetType(String))
                ' ZeimokuKbn and PureShinkokuKbn are Boolean columns, not codes, so each holds
                ' only True, False or DBNull.
                Me.Columns.Add("ZeimokuKbn", GetType(Boolean))
                Me.Columns.Add("TodokeReceiptTime", GetType(Date))
                Me.Columns.Add("TodokeReceiptNumber", GetType(String))
                Me.Columns.Add("KanriNumber", GetType(String))
                Me.Columns.Add("KazeiNumber", GetType(String))
                Me.Columns.Add("HojoNumber", GetType(String))
                Me.Columns.Add("MessageRegTime", GetType(Date))
                Me.Columns.Add("PureShinkokuKbn", GetType(Boolean))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                ' RowVersion, LastUpdateUserID and LastUpdateTime close the list, the same three
                ' columns as the other tables in this namespace.
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            Public Function NewM_DssELtaxNozeishaZeimokuInfoRow() As M_DssELtaxNozeishaZeimokuInfoRow
                ' The cast depends on the base table building M_DssELtaxNozeishaZeimokuInfoRow.
                ' The row is detached until AddM_DssELtaxNozeishaZeimokuInfoRow is called.
                Return CType(Me.NewRow(), M_DssELtaxNozeishaZeimokuInfoRow)
            End Function

            Public Sub AddM_DssELtaxNozeishaZeimokuInfoRow(ByVal row As M_DssELtaxNozeishaZeimokuInfoRow)
                ' Rows.Add throws ArgumentException if the row is already part of a table, so call
                ' this once for each new row.
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_DssELtaxNozeishaZeimokuInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend confines construction to this assembly. Rows are created through the table's
            ''' NewRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property JimushoID() As String
                Get
                    ' The String columns read through NStr, and their setters write the String
                    ' unchanged.
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property NaibuID() As Integer
                Get
                    ' NaibuID is read through NInt, the same helper the other tables use for their
                    ' Integer columns.
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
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

            Public Property ShozokuCode() As String
                Get
                    Return NStr(Me("ShozokuCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShozokuCode") = value
                End Set
            End Property

            Public Property ZeimokuKbn() As Boolean
                Get
                    ' The Boolean getters read through NBool rather than casting the cell
                    ' directly, unlike the Date columns in this row.
                    Return NBool(Me("ZeimokuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ZeimokuKbn") = value
                End Set
            End Property

            Public Property TodokeReceiptTime() As Date
                Get
                    Return CType(Me("TodokeReceiptTime"), Date)
                End Get
                Set(ByVal value As Date)
                    ' The setter takes a Date, so this property cannot clear the cell back to
                    ' DBNull.
                    Me("TodokeReceiptTime") = value
                End Set
            End Property

            Public Property TodokeReceiptNumber() As String
                Get
                    Return NStr(Me("TodokeReceiptNumber"))
                End Get
                Set(ByVal value As String)
                    Me("TodokeReceiptNumber") = value
                End Set
            End Property

            Public Property KanriNumber() As String
                Get
                    Return NStr(Me("KanriNumber"))
                End Get
                Set(ByVal value As String)
                    Me("KanriNumber") = value
                End Set
            End Property

            Public Property KazeiNumber() As String
                Get
                    Return NStr(Me("KazeiNumber"))
                End Get
                Set(ByVal value As String)
                    Me("KazeiNumber") = value
                End Set
            End Property

            Public Property HojoNumber() As String
                Get
                    Return NStr(Me("HojoNumber"))
                End Get
                Set(ByVal value As String)
                    Me("HojoNumber") = value
                End Set
            End Property

            Public Property MessageRegTime() As Date
                Get
                    Return CType(Me("MessageRegTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("MessageRegTime") = value
                End Set
            End Property

            Public Property PureShinkokuKbn() As Boolean
                Get
                    ' PureShinkokuKbn reads through NBool like ZeimokuKbn. Its setter stores the
                    ' Boolean as given.
                    Return NBool(Me("PureShinkokuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("PureShinkokuKbn") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' A DBNull RowVersion makes the Byte() cast throw, so rows built in code need
                    ' IsNull checked before this is read.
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
                    ' The last column cast straight to Date. It throws on DBNull like the two time
                    ' columns above.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
