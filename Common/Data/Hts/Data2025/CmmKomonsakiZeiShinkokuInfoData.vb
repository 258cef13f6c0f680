Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiZeiShinkokuInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiZeiShinkokuInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Creates the set with its single table attached, and names the set through the base
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiZeiShinkokuInfoData")
            Me.Tables.Add(New M_CmmKomonsakiZeiShinkokuInfoDataTable())
        End Sub

        ''' <summary>
        ''' Finds the table by its literal name and casts it. The literal has to match the name the
        ''' table constructor passes to its base, or this returns Nothing.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiZeiShinkokuInfo() As M_CmmKomonsakiZeiShinkokuInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiZeiShinkokuInfo"), M_CmmKomonsakiZeiShinkokuInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmKomonsakiZeiShinkokuInfoDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiZeiShinkokuInfoRow)

            ''' <summary>
            ''' Adds 20 columns with no primary key or constraints, so each column accepts DBNull
            ''' and starts as DBNull in a new row.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmKomonsakiZeiShinkokuInfo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("Kisu", GetType(Decimal))
                ' KishuHiduke and KimatsuHiduke are Date columns with no default. Their getters
                ' cast directly, so both must be assigned before they are read.
                Me.Columns.Add("KishuHiduke", GetType(Date))
                Me.Columns.Add("KimatsuHiduke", GetType(Date))
                ' KazeiKbn is the only Boolean column, and its getter passes through NBool.
                Me.Columns.Add("KazeiKbn", GetType(Boolean))
                Me.Columns.Add("KazeiUriagedaka", GetType(Decimal))
                Me.Columns.Add("Shohizei", GetType(Decimal))
                ' The same three columns (a String and two Dates) repeat with the suffixes 1, 2
                ' and 3. Any of the three groups can stay DBNull, and its Date getters then throw.
                Me.Columns.Add("Todokedesho1", GetType(String))
                Me.Columns.Add("TeishutsuDate1", GetType(Date))
                Me.Columns.Add("TekiyoStartDate1", GetType(Date))
                Me.Columns.Add("Todokedesho2", GetType(String))
                Me.Columns.Add("TeishutsuDate2", GetType(Date))
                Me.Columns.Add("TekiyoStartDate2", GetType(Date))
                Me.Columns.Add("Todokedesho3", GetType(String))
                Me.Columns.Add("TeishutsuDate3", GetType(Date))
                Me.Columns.Add("TekiyoStartDate3", GetType(Date))
                ' RowVersion holds a byte array as a single cell value.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row with every cell DBNull. It does not count as part of the
            ''' table until AddM_CmmKomonsakiZeiShinkokuInfoRow adds it.
            ''' </summary>
            Public Function NewM_CmmKomonsakiZeiShinkokuInfoRow() As M_CmmKomonsakiZeiShinkokuInfoRow
                Return CType(Me.NewRow(), M_CmmKomonsakiZeiShinkokuInfoRow)
            End Function

            ''' <summary>
            ''' Rows.Add sets the row to Added and throws ArgumentException if the row already
            ''' belongs to a table.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiZeiShinkokuInfoRow(ByVal row As M_CmmKomonsakiZeiShinkokuInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKomonsakiZeiShinkokuInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so rows from outside this assembly come only through the table's NewRow,
            ''' which supplies the DataRowBuilder.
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
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            ''' <summary>
            ''' Kisu is typed Decimal and read through NDec, not Integer, even though it sits next
            ''' to the date range.
            ''' </summary>
            Public Property Kisu() As Decimal
                Get
                    Return NDec(Me("Kisu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Kisu") = value
                End Set
            End Property

            ''' <summary>
            ''' CType on a DBNull cell throws InvalidCastException, so callers must check
            ''' IsNull("KishuHiduke") before reading it.
            ''' </summary>
            Public Property KishuHiduke() As Date
                Get
                    Return CType(Me("KishuHiduke"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("KishuHiduke") = value
                End Set
            End Property

            ''' <summary>
            ''' Same precondition: KimatsuHiduke must not be DBNull when read.
            ''' </summary>
            Public Property KimatsuHiduke() As Date
                Get
                    Return CType(Me("KimatsuHiduke"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("KimatsuHiduke") = value
                End Set
            End Property

            ''' <summary>
            ''' NBool wraps the raw cell here. The setter stores the Boolean as given.
            ''' </summary>
            Public Property KazeiKbn() As Boolean
                Get
                    Return NBool(Me("KazeiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KazeiKbn") = value
                End Set
            End Property

            Public Property KazeiUriagedaka() As Decimal
                Get
                    Return NDec(Me("KazeiUriagedaka"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KazeiUriagedaka") = value
                End Set
            End Property

            Public Property Shohizei() As Decimal
                Get
                    Return NDec(Me("Shohizei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Shohizei") = value
                End Set
            End Property

            ''' <summary>
            ''' The String getters in all three groups go through NStr. The setters write the raw
            ''' value.
            ''' </summary>
            Public Property Todokedesho1() As String
                Get
                    Return NStr(Me("Todokedesho1"))
                End Get
                Set(ByVal value As String)
                    Me("Todokedesho1") = value
                End Set
            End Property

            Public Property TeishutsuDate1() As Date
                Get
                    Return CType(Me("TeishutsuDate1"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TeishutsuDate1") = value
                End Set
            End Property

            ''' <summary>
            ''' The Date setters take a non-nullable Date, so they cannot clear a cell. Writing
            ''' DBNull.Value needs the indexer.
            ''' </summary>
            Public Property TekiyoStartDate1() As Date
                Get
                    Return CType(Me("TekiyoStartDate1"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TekiyoStartDate1") = value
                End Set
            End Property

            ''' <summary>
            ''' The second group has the same shape and the same DBNull rules as the first.
            ''' </summary>
            Public Property Todokedesho2() As String
                Get
                    Return NStr(Me("Todokedesho2"))
                End Get
                Set(ByVal value As String)
                    Me("Todokedesho2") = value
                End Set
            End Property

            Public Property TeishutsuDate2() As Date
                Get
                    Return CType(Me("TeishutsuDate2"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TeishutsuDate2") = value
                End Set
            End Property

            Public Property TekiyoStartDate2() As Date
                Get
                    Return CType(Me("TekiyoStartDate2"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TekiyoStartDate2") = value
                End Set
            End Property

            ''' <summary>
            ''' The third group, with the same rules again.
            ''' </summary>
            Public Property Todokedesho3() As String
                Get
                    Return NStr(Me("Todokedesho3"))
                End Get
                Set(ByVal value As String)
                    Me("Todokedesho3") = value
                End Set
            End Property

            Public Property TeishutsuDate3() As Date
                Get
                    Return CType(Me("TeishutsuDate3"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TeishutsuDate3") = value
                End Set
            End Property

            ''' <summary>
            ''' Throws on DBNull like TeishutsuDate3, so test IsNull("TekiyoStartDate3") first.
            ''' </summary>
            Public Property TekiyoStartDate3() As Date
                Get
                    Return CType(Me("TekiyoStartDate3"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TekiyoStartDate3") = value
                End Set
            End Property

            ''' <summary>
            ''' A direct cast to Byte(), so a row with no RowVersion assigned throws
            ''' InvalidCastException instead of returning Nothing.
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
            ''' Same DBNull cast rule as every other Date getter in this row.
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
