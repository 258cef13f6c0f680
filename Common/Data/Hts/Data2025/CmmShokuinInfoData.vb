Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmShokuinInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmShokuinInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The constructor puts the set's one table in place, so the M_CmmShokuinInfo property can
        ''' look it up by name right away.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmShokuinInfoData")
            Me.Tables.Add(New M_CmmShokuinInfoDataTable())
        End Sub

        ''' <summary>
        ''' The lookup key must stay equal to the name the table constructor gives its base; if it
        ''' does not, the collection returns Nothing and this property does too.
        ''' </summary>
        Public ReadOnly Property M_CmmShokuinInfo() As M_CmmShokuinInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmShokuinInfo"), M_CmmShokuinInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmShokuinInfoDataTable
            Inherits TypedDataTable(Of M_CmmShokuinInfoRow)

            ''' <summary>
            ''' The columns mix Boolean, Integer, Decimal, Date and Byte() with the strings. Each
            ''' row property reads its cell with a helper chosen to match the column type, so
            ''' changing a column type here also means changing the matching property and the helper
            ''' it calls.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmShokuinInfo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("ShokuinNumber", GetType(String))
                Me.Columns.Add("UserID", GetType(String))
                Me.Columns.Add("ZeirishiKbn", GetType(Boolean))
                Me.Columns.Add("ShokuinName", GetType(String))
                Me.Columns.Add("BirthDay", GetType(Integer))
                Me.Columns.Add("Seibetsu", GetType(Decimal))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("KeitaiTel", GetType(String))
                Me.Columns.Add("MailAddress", GetType(String))
                Me.Columns.Add("SaiyoDate", GetType(Date))
                Me.Columns.Add("TaishokuDate", GetType(Date))
                Me.Columns.Add("Tekiyo", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' NewRow returns a detached row, so set its fields and then call
            ''' AddM_CmmShokuinInfoRow. The cast throws InvalidCastException if the base table does
            ''' not build M_CmmShokuinInfoRow objects.
            ''' </summary>
            Public Function NewM_CmmShokuinInfoRow() As M_CmmShokuinInfoRow
                Return CType(Me.NewRow(), M_CmmShokuinInfoRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws ArgumentException when the row is already in a table. The
            ''' constructor sets no key, so the same JimushoID and ShokuinNumber can be added more
            ''' than once.
            ''' </summary>
            Public Sub AddM_CmmShokuinInfoRow(ByVal row As M_CmmShokuinInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmShokuinInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Rows are made only through the table's NewRow, since callers outside the assembly
            ''' cannot reach this constructor and have no builder to pass.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The string getters run the raw cell through NStr; how a DBNull cell appears to
            ''' callers is decided by that helper.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            Public Property ShokuinNumber() As String
                Get
                    Return NStr(Me("ShokuinNumber"))
                End Get
                Set(ByVal value As String)
                    Me("ShokuinNumber") = value
                End Set
            End Property

            Public Property UserID() As String
                Get
                    Return NStr(Me("UserID"))
                End Get
                Set(ByVal value As String)
                    Me("UserID") = value
                End Set
            End Property

            ''' <summary>
            ''' The Boolean getter reads through NBool rather than a direct cast, so a null cell
            ''' goes to that helper instead of to CType.
            ''' </summary>
            Public Property ZeirishiKbn() As Boolean
                Get
                    Return NBool(Me("ZeirishiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ZeirishiKbn") = value
                End Set
            End Property

            Public Property ShokuinName() As String
                Get
                    Return NStr(Me("ShokuinName"))
                End Get
                Set(ByVal value As String)
                    Me("ShokuinName") = value
                End Set
            End Property

            ''' <summary>
            ''' BirthDay is stored as an Integer column and read through NInt. The setter writes the
            ''' Integer unchanged, so any encoding in the number is set by the callers.
            ''' </summary>
            Public Property BirthDay() As Integer
                Get
                    Return NInt(Me("BirthDay"))
                End Get
                Set(ByVal value As Integer)
                    Me("BirthDay") = value
                End Set
            End Property

            ''' <summary>
            ''' Seibetsu is a Decimal column read through NDec. Its setter stores the Decimal
            ''' unchanged, with no range check on this side.
            ''' </summary>
            Public Property Seibetsu() As Decimal
                Get
                    Return NDec(Me("Seibetsu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Seibetsu") = value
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

            Public Property Address() As String
                Get
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Property Tel() As String
                Get
                    Return NStr(Me("Tel"))
                End Get
                Set(ByVal value As String)
                    Me("Tel") = value
                End Set
            End Property

            Public Property KeitaiTel() As String
                Get
                    Return NStr(Me("KeitaiTel"))
                End Get
                Set(ByVal value As String)
                    Me("KeitaiTel") = value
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

            ''' <summary>
            ''' SaiyoDate is cast straight to Date, so a row without this value throws
            ''' InvalidCastException on read. No IsSaiyoDateNull helper exists, so test
            ''' IsNull("SaiyoDate") first.
            ''' </summary>
            Public Property SaiyoDate() As Date
                Get
                    Return CType(Me("SaiyoDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("SaiyoDate") = value
                End Set
            End Property

            ''' <summary>
            ''' The same holds for TaishokuDate: a DBNull cell makes the cast throw. The setter only
            ''' takes a Date, so this property cannot clear the cell back to DBNull.
            ''' </summary>
            Public Property TaishokuDate() As Date
                Get
                    Return CType(Me("TaishokuDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TaishokuDate") = value
                End Set
            End Property

            Public Property Tekiyo() As String
                Get
                    Return NStr(Me("Tekiyo"))
                End Get
                Set(ByVal value As String)
                    Me("Tekiyo") = value
                End Set
            End Property

            ''' <summary>
            ''' The direct Byte() cast throws InvalidCastException when RowVersion is DBNull, which
            ''' is how a new row starts.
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
            ''' The getter casts directly to Date, so reading an unset LastUpdateTime throws
            ''' InvalidCastException.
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
