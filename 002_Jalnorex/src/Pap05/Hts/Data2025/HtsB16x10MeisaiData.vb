Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsB16x10Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsB16x10MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Names the DataSet and adds its single table up front, so M_HtsB16x10Meisai has a table
        ''' to return as soon as the object is constructed.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsB16x10MeisaiData")
            Me.Tables.Add(New M_HtsB16x10MeisaiDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by the name "M_HtsB16x10Meisai" on each call; it relies on the
        ''' table's constructor passing the same string to its base, and if the two ever differ this
        ''' returns Nothing.
        ''' </summary>
        Public ReadOnly Property M_HtsB16x10Meisai() As M_HtsB16x10MeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsB16x10Meisai"), M_HtsB16x10MeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Schema and typed row operations for the table: 22 columns and a three-part key set in
        ''' the constructor, plus typed create, add and key lookup; removal goes through Rows.Remove
        ''' or row.Delete directly, since no typed remove is declared here.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsB16x10MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsB16x10MeisaiRow)

            ''' <summary>
            ''' Columns are added by name and type with DataColumn defaults, and not in key order:
            ''' MeisaiID is third while JimushoID and NaibuID come near the end. Accessors and the
            ''' key use names, so the order only matters to code that reads cells by ordinal
            ''' position.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsB16x10Meisai")
                Me.Columns.Add("SashihikiSonkinSanyuChokagaku", GetType(Decimal))
                Me.Columns.Add("SonkinChokaNinyogaku", GetType(Decimal))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("JigyoNendoFrom", GetType(Date))
                Me.Columns.Add("JigyoNendoTo", GetType(Date))
                Me.Columns.Add("SonkinChokaZenkiKurikoshigaku", GetType(Decimal))
                Me.Columns.Add("ZenkiSonkinSanyuGaku", GetType(Decimal))
                Me.Columns.Add("TokiSonkinSanyuGendogaku", GetType(Decimal))
                Me.Columns.Add("TokiSonkinKeirigaku", GetType(Decimal))
                Me.Columns.Add("SashihikiSonkinSanyuFusokugaku", GetType(Decimal))
                Me.Columns.Add("SonkinChokaYokukiKurikoshigaku", GetType(Decimal))
                ' The five Boolean flag columns added from here are read through NBool and, on the
                ' row, have neither N-prefixed accessors nor null helpers.
                Me.Columns.Add("TokiSonkinSanyuGendogakuKbn", GetType(Boolean))
                Me.Columns.Add("SashihikiSonkinSanyuFusokugakuKbn", GetType(Boolean))
                Me.Columns.Add("SashihikiSonkinSanyuChokagakuKbn", GetType(Boolean))
                Me.Columns.Add("SonkinChokaNinyogakuKbn", GetType(Boolean))
                Me.Columns.Add("SonkinChokaYokukiKurikoshigakuKbn", GetType(Boolean))
                Me.Columns.Add("KurinobeShohizegaku", GetType(Decimal))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                ' RowVersion, LastUpdateUserID and LastUpdateTime are the last three columns and
                ' have only typed accessors on the row.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' Key in the order JimushoID, NaibuID, MeisaiID, the same order
                ' FindByJimushoIDNaibuIDMeisaiID passes its values to FindRow.
                Me.SetPrimaryKey("JimushoID", "NaibuID", "MeisaiID")
            End Sub

            ''' <summary>
            ''' Returns a detached row whose cells start as DBNull; it is not in Rows or reachable
            ''' by key until AddM_HtsB16x10MeisaiRow, and the cast relies on the table building
            ''' M_HtsB16x10MeisaiRow instances.
            ''' </summary>
            Public Function NewM_HtsB16x10MeisaiRow() As M_HtsB16x10MeisaiRow
                Return CType(Me.NewRow(), M_HtsB16x10MeisaiRow)
            End Function

            ''' <summary>
            ''' Rows.Add puts the row in the Added state; a row already in this or another table
            ''' raises an ArgumentException.
            ''' </summary>
            Public Sub AddM_HtsB16x10MeisaiRow(ByVal row As M_HtsB16x10MeisaiRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Forwards the key values to FindRow unchanged; the result for a missing key is
            ''' decided there.
            ''' </summary>
            Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB16x10MeisaiRow
                Return Me.FindRow(JimushoID, NaibuID, MeisaiID)
            End Function

        End Class

        ''' <summary>
        ''' Properties address cells by column name through the DataRow indexer. String, Integer,
        ''' Decimal and Boolean getters go through NStr, NInt, NDec or NBool; Date and Byte()
        ''' getters use CType and throw InvalidCastException on DBNull. Only the two date columns
        ''' have IsNull helpers.
        ''' </summary>
        Public Class M_HtsB16x10MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor, so rows come from NewM_HtsB16x10MeisaiRow rather than from code
            ''' outside the assembly.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Each Decimal column in this row has a typed accessor, an N-prefixed Object accessor
            ''' and a SetNull helper, but no IsNull helper; to see whether one is empty, test its
            ''' N-prefixed property with Convert.IsDBNull. Writing 0 through the typed setter stores
            ''' 0, not DBNull.
            ''' </summary>
            Public Property SashihikiSonkinSanyuChokagaku() As Decimal
                Get
                    Return NDec(Me("SashihikiSonkinSanyuChokagaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiSonkinSanyuChokagaku") = value
                End Set
            End Property

            ''' <summary>
            ''' Passes the raw cell both ways, so DBNull.Value can be read and written; a value of
            ''' another type is converted by the column if possible, otherwise an ArgumentException
            ''' is raised.
            ''' </summary>
            Public Property NSashihikiSonkinSanyuChokagaku() As Object
                Get
                    Return Me("SashihikiSonkinSanyuChokagaku")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikiSonkinSanyuChokagaku") = value
                End Set
            End Property

            Public Sub SetSashihikiSonkinSanyuChokagakuNull()
                Me("SashihikiSonkinSanyuChokagaku") = Global.System.Convert.DBNull
            End Sub

            Public Property SonkinChokaNinyogaku() As Decimal
                Get
                    Return NDec(Me("SonkinChokaNinyogaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SonkinChokaNinyogaku") = value
                End Set
            End Property

            Public Property NSonkinChokaNinyogaku() As Object
                Get
                    Return Me("SonkinChokaNinyogaku")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinChokaNinyogaku") = value
                End Set
            End Property

            Public Sub SetSonkinChokaNinyogakuNull()
                Me("SonkinChokaNinyogaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Key column with only a typed accessor; its result for a DBNull cell is whatever NInt
            ''' returns.
            ''' </summary>
            Public Property MeisaiID() As Integer
                Get
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            ''' <summary>
            ''' CType makes a DBNull date throw InvalidCastException: on a new row this getter
            ''' throws, NJigyoNendoFrom returns DBNull.Value and IsJigyoNendoFromNull returns True,
            ''' so check first when the date may be missing.
            ''' </summary>
            Public Property JigyoNendoFrom() As Date
                Get
                    Return CType(Me("JigyoNendoFrom"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("JigyoNendoFrom") = value
                End Set
            End Property

            Public Property NJigyoNendoFrom() As Object
                Get
                    Return Me("JigyoNendoFrom")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoNendoFrom") = value
                End Set
            End Property

            Public Function IsJigyoNendoFromNull() As Boolean
                Return Me.IsNull("JigyoNendoFrom")
            End Function

            Public Sub SetJigyoNendoFromNull()
                Me("JigyoNendoFrom") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Same cast and same need to check IsJigyoNendoToNull first.
            ''' </summary>
            Public Property JigyoNendoTo() As Date
                Get
                    Return CType(Me("JigyoNendoTo"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("JigyoNendoTo") = value
                End Set
            End Property

            Public Property NJigyoNendoTo() As Object
                Get
                    Return Me("JigyoNendoTo")
                End Get
                Set(ByVal value As Object)
                    Me("JigyoNendoTo") = value
                End Set
            End Property

            Public Function IsJigyoNendoToNull() As Boolean
                Return Me.IsNull("JigyoNendoTo")
            End Function

            Public Sub SetJigyoNendoToNull()
                Me("JigyoNendoTo") = Global.System.Convert.DBNull
            End Sub

            Public Property SonkinChokaZenkiKurikoshigaku() As Decimal
                Get
                    Return NDec(Me("SonkinChokaZenkiKurikoshigaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SonkinChokaZenkiKurikoshigaku") = value
                End Set
            End Property

            Public Property NSonkinChokaZenkiKurikoshigaku() As Object
                Get
                    Return Me("SonkinChokaZenkiKurikoshigaku")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinChokaZenkiKurikoshigaku") = value
                End Set
            End Property

            Public Sub SetSonkinChokaZenkiKurikoshigakuNull()
                Me("SonkinChokaZenkiKurikoshigaku") = Global.System.Convert.DBNull
            End Sub

            Public Property ZenkiSonkinSanyuGaku() As Decimal
                Get
                    Return NDec(Me("ZenkiSonkinSanyuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ZenkiSonkinSanyuGaku") = value
                End Set
            End Property

            Public Property NZenkiSonkinSanyuGaku() As Object
                Get
                    Return Me("ZenkiSonkinSanyuGaku")
                End Get
                Set(ByVal value As Object)
                    Me("ZenkiSonkinSanyuGaku") = value
                End Set
            End Property

            Public Sub SetZenkiSonkinSanyuGakuNull()
                Me("ZenkiSonkinSanyuGaku") = Global.System.Convert.DBNull
            End Sub

            Public Property TokiSonkinSanyuGendogaku() As Decimal
                Get
                    Return NDec(Me("TokiSonkinSanyuGendogaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokiSonkinSanyuGendogaku") = value
                End Set
            End Property

            Public Property NTokiSonkinSanyuGendogaku() As Object
                Get
                    Return Me("TokiSonkinSanyuGendogaku")
                End Get
                Set(ByVal value As Object)
                    Me("TokiSonkinSanyuGendogaku") = value
                End Set
            End Property

            Public Sub SetTokiSonkinSanyuGendogakuNull()
                Me("TokiSonkinSanyuGendogaku") = Global.System.Convert.DBNull
            End Sub

            Public Property TokiSonkinKeirigaku() As Decimal
                Get
                    Return NDec(Me("TokiSonkinKeirigaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("TokiSonkinKeirigaku") = value
                End Set
            End Property

            Public Property NTokiSonkinKeirigaku() As Object
                Get
                    Return Me("TokiSonkinKeirigaku")
                End Get
                Set(ByVal value As Object)
                    Me("TokiSonkinKeirigaku") = value
                End Set
            End Property

            Public Sub SetTokiSonkinKeirigakuNull()
                Me("TokiSonkinKeirigaku") = Global.System.Convert.DBNull
            End Sub

            Public Property SashihikiSonkinSanyuFusokugaku() As Decimal
                Get
                    Return NDec(Me("SashihikiSonkinSanyuFusokugaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SashihikiSonkinSanyuFusokugaku") = value
                End Set
            End Property

            Public Property NSashihikiSonkinSanyuFusokugaku() As Object
                Get
                    Return Me("SashihikiSonkinSanyuFusokugaku")
                End Get
                Set(ByVal value As Object)
                    Me("SashihikiSonkinSanyuFusokugaku") = value
                End Set
            End Property

            Public Sub SetSashihikiSonkinSanyuFusokugakuNull()
                Me("SashihikiSonkinSanyuFusokugaku") = Global.System.Convert.DBNull
            End Sub

            Public Property SonkinChokaYokukiKurikoshigaku() As Decimal
                Get
                    Return NDec(Me("SonkinChokaYokukiKurikoshigaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("SonkinChokaYokukiKurikoshigaku") = value
                End Set
            End Property

            Public Property NSonkinChokaYokukiKurikoshigaku() As Object
                Get
                    Return Me("SonkinChokaYokukiKurikoshigaku")
                End Get
                Set(ByVal value As Object)
                    Me("SonkinChokaYokukiKurikoshigaku") = value
                End Set
            End Property

            Public Sub SetSonkinChokaYokukiKurikoshigakuNull()
                Me("SonkinChokaYokukiKurikoshigaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' This flag and the four after it have only a typed accessor: the getter runs the cell
            ''' through NBool and the setter always stores True or False, so DBNull can be written
            ''' or seen only through the raw indexer, as in row("TokiSonkinSanyuGendogakuKbn").
            ''' </summary>
            Public Property TokiSonkinSanyuGendogakuKbn() As Boolean
                Get
                    Return NBool(Me("TokiSonkinSanyuGendogakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("TokiSonkinSanyuGendogakuKbn") = value
                End Set
            End Property

            Public Property SashihikiSonkinSanyuFusokugakuKbn() As Boolean
                Get
                    Return NBool(Me("SashihikiSonkinSanyuFusokugakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SashihikiSonkinSanyuFusokugakuKbn") = value
                End Set
            End Property

            Public Property SashihikiSonkinSanyuChokagakuKbn() As Boolean
                Get
                    Return NBool(Me("SashihikiSonkinSanyuChokagakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SashihikiSonkinSanyuChokagakuKbn") = value
                End Set
            End Property

            Public Property SonkinChokaNinyogakuKbn() As Boolean
                Get
                    Return NBool(Me("SonkinChokaNinyogakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SonkinChokaNinyogakuKbn") = value
                End Set
            End Property

            Public Property SonkinChokaYokukiKurikoshigakuKbn() As Boolean
                Get
                    Return NBool(Me("SonkinChokaYokukiKurikoshigakuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("SonkinChokaYokukiKurikoshigakuKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' Same pattern as the other amounts: typed, N-prefixed and SetNull accessors, with no
            ''' IsNull.
            ''' </summary>
            Public Property KurinobeShohizegaku() As Decimal
                Get
                    Return NDec(Me("KurinobeShohizegaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KurinobeShohizegaku") = value
                End Set
            End Property

            Public Property NKurinobeShohizegaku() As Object
                Get
                    Return Me("KurinobeShohizegaku")
                End Get
                Set(ByVal value As Object)
                    Me("KurinobeShohizegaku") = value
                End Set
            End Property

            Public Sub SetKurinobeShohizegakuNull()
                Me("KurinobeShohizegaku") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' Key columns JimushoID and NaibuID have only typed accessors, so a key cell is never
            ''' cleared through this class.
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

            ''' <summary>
            ''' CType to Byte() throws InvalidCastException while the cell is DBNull, as it is on a
            ''' new row until filled; check Convert.IsDBNull(row("RowVersion")) before reading when
            ''' that can happen.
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
                    ' Typed accessor only; a DBNull cell comes back as NStr makes it.
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            ''' <summary>
            ''' Like RowVersion, it has no null helper, so this getter throws on a row where
            ''' LastUpdateTime was never set.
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
