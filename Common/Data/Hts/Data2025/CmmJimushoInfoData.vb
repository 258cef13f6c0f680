Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmJimushoInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmJimushoInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set under the name CmmJimushoInfoData with its single table.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmJimushoInfoData")
            Me.Tables.Add(New M_CmmJimushoInfoDataTable())
        End Sub

        Public ReadOnly Property M_CmmJimushoInfo() As M_CmmJimushoInfoDataTable
            Get
                ' The table name here must match the one passed to MyBase.New in the table
                ' constructor. If it does not, Tables returns Nothing and this property returns
                ' Nothing as well.
                Return CType(Me.Tables("M_CmmJimushoInfo"), M_CmmJimushoInfoDataTable)
            End Get
        End Property

        ''' <summary>
        ''' The table has 29 columns: three Boolean, one Byte(), one Date and 24 String. No primary
        ''' key is set, so there is no FindBy method, and rows are reached through Rows.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmJimushoInfoDataTable
            Inherits TypedDataTable(Of M_CmmJimushoInfoRow)

            Public Sub New()
                MyBase.New("M_CmmJimushoInfo")
                ' Column ordinals follow the order of these Add calls, so ZeirishiHoujinKbn is
                ' column 0 and LastUpdateTime is column 28; code that reads by index depends on
                ' this order.
                Me.Columns.Add("ZeirishiHoujinKbn", GetType(Boolean))
                Me.Columns.Add("JimushoName", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("ShikibetsuNumber", GetType(String))
                Me.Columns.Add("ZeirishiName", GetType(String))
                Me.Columns.Add("Furigana", GetType(String))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("Fax", GetType(String))
                Me.Columns.Add("ContactAddress1", GetType(String))
                Me.Columns.Add("ContactAddress2", GetType(String))
                Me.Columns.Add("ContactTel", GetType(String))
                Me.Columns.Add("ShozokuZeirishikai", GetType(String))
                Me.Columns.Add("Shibu", GetType(String))
                Me.Columns.Add("ZeirishiNumber", GetType(String))
                Me.Columns.Add("HomePageAddress", GetType(String))
                Me.Columns.Add("MailAddress", GetType(String))
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("ZeimushoCode", GetType(String))
                Me.Columns.Add("ZeimushoName", GetType(String))
                Me.Columns.Add("ZeirishiSelect", GetType(String))
                ' None of these columns is given a DefaultValue, so every cell of a new row,
                ' including the Boolean flags, holds DBNull until it is assigned or loaded.
                Me.Columns.Add("ZeirishiEntryKbn", GetType(Boolean))
                Me.Columns.Add("KanryoHyojiKbn", GetType(Boolean))
                Me.Columns.Add("ExportFolderPath", GetType(String))
                Me.Columns.Add("Address1", GetType(String))
                Me.Columns.Add("Address2", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row with all 29 columns. Fill it before AddM_CmmJimushoInfoRow,
            ''' or after, since the row stays editable once added.
            ''' </summary>
            Public Function NewM_CmmJimushoInfoRow() As M_CmmJimushoInfoRow
                Return CType(Me.NewRow(), M_CmmJimushoInfoRow)
            End Function

            ''' <summary>
            ''' DataRowCollection.Add rejects a row that came from another table or is already in
            ''' this one.
            ''' </summary>
            Public Sub AddM_CmmJimushoInfoRow(ByVal row As M_CmmJimushoInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmJimushoInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so instances come only from the table's row builder through
            ''' NewM_CmmJimushoInfoRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property ZeirishiHoujinKbn() As Boolean
                Get
                    ' The Boolean flags are read through NBool, not by a direct cast; CType of
                    ' DBNull to Boolean would throw InvalidCastException.
                    Return NBool(Me("ZeirishiHoujinKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ZeirishiHoujinKbn") = value
                End Set
            End Property

            Public Property JimushoName() As String
                Get
                    Return NStr(Me("JimushoName"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoName") = value
                End Set
            End Property

            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property ShikibetsuNumber() As String
                Get
                    Return NStr(Me("ShikibetsuNumber"))
                End Get
                Set(ByVal value As String)
                    Me("ShikibetsuNumber") = value
                End Set
            End Property

            Public Property ZeirishiName() As String
                Get
                    Return NStr(Me("ZeirishiName"))
                End Get
                Set(ByVal value As String)
                    Me("ZeirishiName") = value
                End Set
            End Property

            ''' <summary>
            ''' This is an Object-typed view of the same ZeirishiName cell. The getter returns the
            ''' raw value, so a null cell comes back as DBNull.Value rather than passing through
            ''' NStr, and the setter can store DBNull.Value to clear the cell. Both properties write
            ''' one cell, so the last write wins.
            ''' </summary>
            Public Property NZeirishiName() As Object
                Get
                    Return Me("ZeirishiName")
                End Get
                Set(ByVal value As Object)
                    Me("ZeirishiName") = value
                End Set
            End Property

            Public Property Furigana() As String
                Get
                    Return NStr(Me("Furigana"))
                End Get
                Set(ByVal value As String)
                    Me("Furigana") = value
                End Set
            End Property

            Public Property ZipCode() As String
                Get
                    Return NStr(Me("ZipCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZipCode") = value
                End Set
            End Property

            ''' <summary>
            ''' DataRow.IsNull is true only when the cell holds DBNull. A row whose ZipCode was set
            ''' to an empty string "" reports False here, even though callers may treat it as blank.
            ''' </summary>
            Public Function IsZipCodeNull() As Boolean
                Return Me.IsNull("ZipCode")
            End Function

            Public Property Tel() As String
                Get
                    Return NStr(Me("Tel"))
                End Get
                Set(ByVal value As String)
                    Me("Tel") = value
                End Set
            End Property

            ''' <summary>
            ''' This is an Object-typed view of the Tel cell. Use it to read or write DBNull.Value
            ''' directly; Tel itself always returns the result of NStr.
            ''' </summary>
            Public Property NTel() As Object
                Get
                    Return Me("Tel")
                End Get
                Set(ByVal value As Object)
                    Me("Tel") = value
                End Set
            End Property

            ''' <summary>
            ''' This is true only for DBNull. ZipCode and Tel are the only columns in this row with
            ''' an IsNull check; other columns need Me.IsNull or their N-prefixed property.
            ''' </summary>
            Public Function IsTelNull() As Boolean
                Return Me.IsNull("Tel")
            End Function

            Public Property Fax() As String
                Get
                    Return NStr(Me("Fax"))
                End Get
                Set(ByVal value As String)
                    Me("Fax") = value
                End Set
            End Property

            ''' <summary>
            ''' ContactAddress1 and ContactAddress2 are separate columns from Address1 and Address2
            ''' further down, so writing one pair leaves the other unchanged.
            ''' </summary>
            Public Property ContactAddress1() As String
                Get
                    Return NStr(Me("ContactAddress1"))
                End Get
                Set(ByVal value As String)
                    Me("ContactAddress1") = value
                End Set
            End Property

            Public Property ContactAddress2() As String
                Get
                    Return NStr(Me("ContactAddress2"))
                End Get
                Set(ByVal value As String)
                    Me("ContactAddress2") = value
                End Set
            End Property

            Public Property ContactTel() As String
                Get
                    Return NStr(Me("ContactTel"))
                End Get
                Set(ByVal value As String)
                    Me("ContactTel") = value
                End Set
            End Property

            Public Property ShozokuZeirishikai() As String
                Get
                    Return NStr(Me("ShozokuZeirishikai"))
                End Get
                Set(ByVal value As String)
                    Me("ShozokuZeirishikai") = value
                End Set
            End Property

            Public Property Shibu() As String
                Get
                    Return NStr(Me("Shibu"))
                End Get
                Set(ByVal value As String)
                    Me("Shibu") = value
                End Set
            End Property

            Public Property ZeirishiNumber() As String
                Get
                    Return NStr(Me("ZeirishiNumber"))
                End Get
                Set(ByVal value As String)
                    Me("ZeirishiNumber") = value
                End Set
            End Property

            Public Property HomePageAddress() As String
                Get
                    Return NStr(Me("HomePageAddress"))
                End Get
                Set(ByVal value As String)
                    Me("HomePageAddress") = value
                End Set
            End Property

            Public Property MailAddress() As String
                Get
                    Return NStr(Me("MailAddress"))
                End Get
                Set(ByVal value As String)
                    Me("MailAddress") = value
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

            Public Property ZeimushoCode() As String
                Get
                    Return NStr(Me("ZeimushoCode"))
                End Get
                Set(ByVal value As String)
                    Me("ZeimushoCode") = value
                End Set
            End Property

            Public Property ZeimushoName() As String
                Get
                    Return NStr(Me("ZeimushoName"))
                End Get
                Set(ByVal value As String)
                    Me("ZeimushoName") = value
                End Set
            End Property

            ''' <summary>
            ''' This is a raw Object view of ZeimushoName. ZeimushoCode has no such view, so a null
            ''' code can be seen only through Me.IsNull or through whatever NStr returns.
            ''' </summary>
            Public Property NZeimushoName() As Object
                Get
                    Return Me("ZeimushoName")
                End Get
                Set(ByVal value As Object)
                    Me("ZeimushoName") = value
                End Set
            End Property

            Public Property ZeirishiSelect() As String
                Get
                    Return NStr(Me("ZeirishiSelect"))
                End Get
                Set(ByVal value As String)
                    Me("ZeirishiSelect") = value
                End Set
            End Property

            ''' <summary>
            ''' This getter also goes through NBool. Assigning a Boolean through the setter replaces
            ''' DBNull with a real value, after which the raw cell is no longer null.
            ''' </summary>
            Public Property ZeirishiEntryKbn() As Boolean
                Get
                    Return NBool(Me("ZeirishiEntryKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ZeirishiEntryKbn") = value
                End Set
            End Property

            Public Property KanryoHyojiKbn() As Boolean
                Get
                    Return NBool(Me("KanryoHyojiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KanryoHyojiKbn") = value
                End Set
            End Property

            Public Property ExportFolderPath() As String
                Get
                    Return NStr(Me("ExportFolderPath"))
                End Get
                Set(ByVal value As String)
                    Me("ExportFolderPath") = value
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

            ''' <summary>
            ''' NAddress1 and NAddress2 give raw access to Address1 and Address2, letting a caller
            ''' tell a null cell (DBNull.Value) from an empty string and write DBNull.Value back.
            ''' </summary>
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

            Public Property RowVersion() As Byte()
                Get
                    ' This is a direct cast with no helper. The cell must have been loaded or set,
                    ' because DBNull cast to Byte() throws.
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
                    ' This is a direct cast to Date, so it throws on a row whose LastUpdateTime is
                    ' still DBNull.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
