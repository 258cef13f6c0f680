Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Common2.Data

    ''' <summary>
    ''' Typed DataSet of M_CmmZeiritsuKenHojin, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmZeiritsuKenHojinData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the DataSet and attaches one new, empty M_CmmZeiritsuKenHojin table. The typed
        ''' property below depends on that table staying in Tables under that name.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmZeiritsuKenHojinData")
            Me.Tables.Add(New M_CmmZeiritsuKenHojinDataTable())
        End Sub

        ''' <summary>
        ''' Performs a name lookup on every call. If the table has been removed, this property
        ''' returns Nothing instead of throwing.
        ''' </summary>
        Public ReadOnly Property M_CmmZeiritsuKenHojin() As M_CmmZeiritsuKenHojinDataTable
            Get
                Return CType(Me.Tables("M_CmmZeiritsuKenHojin"), M_CmmZeiritsuKenHojinDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Schema is built only in the constructor. Each row property addresses its column by the
        ''' same string, so renaming a column here without renaming it in the row breaks that
        ''' property at run time.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmZeiritsuKenHojinDataTable
            Inherits TypedDataTable(Of M_CmmZeiritsuKenHojinRow)

            ''' <summary>
            ''' Adds 26 columns with the same names, types and order as the first 26 of
            ''' M_CmmZeiritsuGaikeiGaiDataTable, from JimushoID at ordinal 0 to LastUpdateTime at
            ''' ordinal 25. No key or constraint is declared in this constructor.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmZeiritsuKenHojin")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("TodofukenCode", GetType(String))
                Me.Columns.Add("ShikuchosonCode", GetType(String))
                Me.Columns.Add("TokubetsukuKbn", GetType(Boolean))
                Me.Columns.Add("TekiyoZigyonendoFrom", GetType(Date))
                Me.Columns.Add("TekiyoZigyonendoTo", GetType(Date))
                Me.Columns.Add("TekiyoZigyonendoFromHani", GetType(String))
                Me.Columns.Add("Zeiritsu", GetType(Decimal))
                Me.Columns.Add("Yoken1Hani", GetType(String))
                Me.Columns.Add("Yoken1Kingaku", GetType(Decimal))
                Me.Columns.Add("Yoken1Shurui", GetType(String))
                Me.Columns.Add("Yoken2Hani", GetType(String))
                Me.Columns.Add("Yoken2Kingaku", GetType(Decimal))
                Me.Columns.Add("Yoken2Shurui", GetType(String))
                Me.Columns.Add("Yoken3Hani", GetType(String))
                Me.Columns.Add("Yoken3Kingaku", GetType(Decimal))
                Me.Columns.Add("Yoken3Shurui", GetType(String))
                Me.Columns.Add("Yoken4Hani", GetType(String))
                Me.Columns.Add("Yoken4Kingaku", GetType(Decimal))
                Me.Columns.Add("Yoken4Shurui", GetType(String))
                Me.Columns.Add("YokenSetsuzokushi", GetType(String))
                Me.Columns.Add("YokenSetsuzokushi2", GetType(String))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Builds a detached row with this schema. The CType cast throws InvalidCastException
            ''' unless the TypedDataTable base produces M_CmmZeiritsuKenHojinRow objects. The row
            ''' joins Rows only through AddM_CmmZeiritsuKenHojinRow.
            ''' </summary>
            Public Function NewM_CmmZeiritsuKenHojinRow() As M_CmmZeiritsuKenHojinRow
                Return CType(Me.NewRow(), M_CmmZeiritsuKenHojinRow)
            End Function

            ''' <summary>
            ''' Puts the row in the Added state. Adding a row already in this table, or owned by
            ''' another table, makes Rows.Add throw ArgumentException.
            ''' </summary>
            Public Sub AddM_CmmZeiritsuKenHojinRow(ByVal row As M_CmmZeiritsuKenHojinRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Takes the row out of Rows entirely rather than leaving it as Deleted, so a later
            ''' save that looks for Deleted rows will not see it.
            ''' </summary>
            Public Sub RemoveM_CmmZeiritsuKenHojinRow(ByVal row As M_CmmZeiritsuKenHojinRow)
                Me.Rows.Remove(row)
            End Sub

        End Class

        ''' <summary>
        ''' Every property reads and writes through the DataRow string indexer. A name absent from
        ''' the table's columns raises ArgumentException at the moment of access.
        ''' </summary>
        Public Class M_CmmZeiritsuKenHojinRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so callers outside this assembly can only obtain rows from the table's
            ''' NewRow path.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The String, Integer, Boolean and Decimal getters route the stored value through
            ''' NStr, NInt, NBool or NDec. Only the Date and Byte() getters cast directly.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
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

            Public Property TodofukenCode() As String
                Get
                    Return NStr(Me("TodofukenCode"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenCode") = value
                End Set
            End Property

            Public Property ShikuchosonCode() As String
                Get
                    Return NStr(Me("ShikuchosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonCode") = value
                End Set
            End Property

            ''' <summary>
            ''' TokubetsukuKbn is the one Boolean column. It is read through NBool and written as
            ''' given.
            ''' </summary>
            Public Property TokubetsukuKbn() As Boolean
                Get
                    Return NBool(Me("TokubetsukuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("TokubetsukuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Uses a direct CType, so DBNull in TekiyoZigyonendoFrom throws InvalidCastException
            ''' when read. The row must have the date set before this getter is used.
            ''' </summary>
            Public Property TekiyoZigyonendoFrom() As Date
                Get
                    Return CType(Me("TekiyoZigyonendoFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TekiyoZigyonendoFrom") = value
                End Set
            End Property

            ''' <summary>
            ''' Casts the same way as TekiyoZigyonendoFrom. No check keeps this date from falling
            ''' before TekiyoZigyonendoFrom.
            ''' </summary>
            Public Property TekiyoZigyonendoTo() As Date
                Get
                    Return CType(Me("TekiyoZigyonendoTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("TekiyoZigyonendoTo") = value
                End Set
            End Property

            Public Property TekiyoZigyonendoFromHani() As String
                Get
                    Return NStr(Me("TekiyoZigyonendoFromHani"))
                End Get
                Set(ByVal value As String)
                    Me("TekiyoZigyonendoFromHani") = value
                End Set
            End Property

            ''' <summary>
            ''' Being Decimal, Zeiritsu holds exact decimal digits: 0.35 stays 0.35 on a round trip
            ''' through the row.
            ''' </summary>
            Public Property Zeiritsu() As Decimal
                Get
                    Return NDec(Me("Zeiritsu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Zeiritsu") = value
                End Set
            End Property

            ''' <summary>
            ''' Begins four parallel Hani, Kingaku and Shurui groups, Yoken1 to Yoken4, at ordinals
            ''' 9 to 20. Each column is set independently, with no check across a group.
            ''' </summary>
            Public Property Yoken1Hani() As String
                Get
                    Return NStr(Me("Yoken1Hani"))
                End Get
                Set(ByVal value As String)
                    Me("Yoken1Hani") = value
                End Set
            End Property

            Public Property Yoken1Kingaku() As Decimal
                Get
                    Return NDec(Me("Yoken1Kingaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Yoken1Kingaku") = value
                End Set
            End Property

            Public Property Yoken1Shurui() As String
                Get
                    Return NStr(Me("Yoken1Shurui"))
                End Get
                Set(ByVal value As String)
                    Me("Yoken1Shurui") = value
                End Set
            End Property

            Public Property Yoken2Hani() As String
                Get
                    Return NStr(Me("Yoken2Hani"))
                End Get
                Set(ByVal value As String)
                    Me("Yoken2Hani") = value
                End Set
            End Property

            Public Property Yoken2Kingaku() As Decimal
                Get
                    Return NDec(Me("Yoken2Kingaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Yoken2Kingaku") = value
                End Set
            End Property

            Public Property Yoken2Shurui() As String
                Get
                    Return NStr(Me("Yoken2Shurui"))
                End Get
                Set(ByVal value As String)
                    Me("Yoken2Shurui") = value
                End Set
            End Property

            Public Property Yoken3Hani() As String
                Get
                    Return NStr(Me("Yoken3Hani"))
                End Get
                Set(ByVal value As String)
                    Me("Yoken3Hani") = value
                End Set
            End Property

            Public Property Yoken3Kingaku() As Decimal
                Get
                    Return NDec(Me("Yoken3Kingaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Yoken3Kingaku") = value
                End Set
            End Property

            Public Property Yoken3Shurui() As String
                Get
                    Return NStr(Me("Yoken3Shurui"))
                End Get
                Set(ByVal value As String)
                    Me("Yoken3Shurui") = value
                End Set
            End Property

            Public Property Yoken4Hani() As String
                Get
                    Return NStr(Me("Yoken4Hani"))
                End Get
                Set(ByVal value As String)
                    Me("Yoken4Hani") = value
                End Set
            End Property

            Public Property Yoken4Kingaku() As Decimal
                Get
                    Return NDec(Me("Yoken4Kingaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Yoken4Kingaku") = value
                End Set
            End Property

            Public Property Yoken4Shurui() As String
                Get
                    Return NStr(Me("Yoken4Shurui"))
                End Get
                Set(ByVal value As String)
                    Me("Yoken4Shurui") = value
                End Set
            End Property

            ''' <summary>
            ''' YokenSetsuzokushi and YokenSetsuzokushi2 are String columns at ordinals 21 and 22.
            ''' The row ties neither of them to any Yoken group.
            ''' </summary>
            Public Property YokenSetsuzokushi() As String
                Get
                    Return NStr(Me("YokenSetsuzokushi"))
                End Get
                Set(ByVal value As String)
                    Me("YokenSetsuzokushi") = value
                End Set
            End Property

            Public Property YokenSetsuzokushi2() As String
                Get
                    Return NStr(Me("YokenSetsuzokushi2"))
                End Get
                Set(ByVal value As String)
                    Me("YokenSetsuzokushi2") = value
                End Set
            End Property

            ''' <summary>
            ''' Direct cast to Byte(). A row whose RowVersion was never assigned is DBNull here and
            ''' throws InvalidCastException on read.
            ''' </summary>
            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            ''' <summary>
            ''' LastUpdateUserID and LastUpdateTime are updated only by explicit assignment; editing
            ''' other columns leaves them unchanged.
            ''' </summary>
            Public Property LastUpdateUserID() As String
                Get
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Last property of this row and last column of the table, ordinal 25. Its direct CType
            ''' throws InvalidCastException when the value is DBNull.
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
