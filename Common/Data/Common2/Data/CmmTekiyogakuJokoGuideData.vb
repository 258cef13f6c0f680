Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Common2.Data

    ''' <summary>
    ''' Typed DataSet of M_CmmTekiyogakuJokoGuide, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmTekiyogakuJokoGuideData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' The table name passed in the table's constructor is the key that the
        ''' M_CmmTekiyogakuJokoGuide property looks up, so both literals must change together.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmTekiyogakuJokoGuideData")
            Me.Tables.Add(New M_CmmTekiyogakuJokoGuideDataTable())
        End Sub

        ''' <summary>
        ''' This returns Nothing rather than failing if no table of that name is in the set, for
        ''' example after Tables.Remove. The cast throws if a table of that name exists but is of a
        ''' different class.
        ''' </summary>
        Public ReadOnly Property M_CmmTekiyogakuJokoGuide() As M_CmmTekiyogakuJokoGuideDataTable
            Get
                Return CType(Me.Tables("M_CmmTekiyogakuJokoGuide"), M_CmmTekiyogakuJokoGuideDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmTekiyogakuJokoGuideDataTable
            Inherits TypedDataTable(Of M_CmmTekiyogakuJokoGuideRow)

            ''' <summary>
            ''' The 29 columns added here have no key and no null restriction, so duplicate rows and
            ''' DBNull are accepted in each of them. Anything that reads or writes ItemArray by
            ''' position must follow this order, and must change if a column is inserted or moved.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmTekiyogakuJokoGuide")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("GuideVersion", GetType(Integer))
                Me.Columns.Add("KubunNumber", GetType(String))
                ' KubunNumberKbn is a Boolean column, while KubunNumber and the other number-like
                ' columns around it are strings.
                Me.Columns.Add("KubunNumberKbn", GetType(Boolean))
                Me.Columns.Add("NaibuKubunNumber", GetType(String))
                Me.Columns.Add("FixKubunNumber", GetType(String))
                Me.Columns.Add("BeppyoNumber", GetType(String))
                Me.Columns.Add("BeppyoNumberButsuri", GetType(String))
                Me.Columns.Add("Koban", GetType(String))
                Me.Columns.Add("KobanButsuri", GetType(String))
                Me.Columns.Add("KobanName", GetType(String))
                Me.Columns.Add("BeppyoName", GetType(String))
                Me.Columns.Add("SochihoName", GetType(String))
                Me.Columns.Add("TekiyojokoJoMae", GetType(String))
                Me.Columns.Add("TekiyojokoJo", GetType(String))
                Me.Columns.Add("TekiyojokoJoKo", GetType(String))
                ' TekiyoJokoKo and TekiyoJokoKoGo are capitalized differently from the Tekiyojoko
                ' columns around them. The row properties index by these exact strings, so
                ' renaming a column here means changing the indexer strings in the matching
                ' properties too.
                Me.Columns.Add("TekiyoJokoKo", GetType(String))
                Me.Columns.Add("TekiyoJokoKoGo", GetType(String))
                Me.Columns.Add("TekiyojokoGo", GetType(String))
                Me.Columns.Add("TekiyojokoGoIko", GetType(String))
                Me.Columns.Add("InyoCalcKbn", GetType(String))
                Me.Columns.Add("InyoTableName", GetType(String))
                Me.Columns.Add("InyoColName", GetType(String))
                Me.Columns.Add("KubunNumberSub", GetType(Integer))
                ' ShiyoKaisu is Decimal, not Integer, so a fractional count such as 1.5 is kept as
                ' given.
                Me.Columns.Add("ShiyoKaisu", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' NewRow gives a detached row with this table's 29 columns. The cast relies on the
            ''' base table producing M_CmmTekiyogakuJokoGuideRow instances, and the row stays
            ''' outside Rows until it is added.
            ''' </summary>
            Public Function NewM_CmmTekiyogakuJokoGuideRow() As M_CmmTekiyogakuJokoGuideRow
                Return CType(Me.NewRow(), M_CmmTekiyogakuJokoGuideRow)
            End Function

            ''' <summary>
            ''' Rows.Add puts the row in the Added state. It throws ArgumentException if the row is
            ''' already in this table or belongs to another.
            ''' </summary>
            Public Sub AddM_CmmTekiyogakuJokoGuideRow(ByVal row As M_CmmTekiyogakuJokoGuideRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmTekiyogakuJokoGuideRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is Friend so rows are created only through the table's NewRow path,
            ''' which binds them to its column set.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Each String, Integer, Boolean or Decimal getter in this class passes the raw value
            ''' through NStr, NInt, NBool or NDec. A DBNull column is never cast directly here; its
            ''' result is whatever the helper makes of it.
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

            Public Property GuideVersion() As Integer
                Get
                    Return NInt(Me("GuideVersion"))
                End Get
                Set(ByVal value As Integer)
                    Me("GuideVersion") = value
                End Set
            End Property

            Public Property KubunNumber() As String
                Get
                    Return NStr(Me("KubunNumber"))
                End Get
                Set(ByVal value As String)
                    Me("KubunNumber") = value
                End Set
            End Property

            ''' <summary>
            ''' NKubunNumber reads and writes the raw column value as Object. Callers can assign
            ''' DBNull.Value to clear the column, or test the result against DBNull, which the
            ''' String-typed KubunNumber getter hides behind NStr. A value of another type is
            ''' converted to String on assignment.
            ''' </summary>
            Public Property NKubunNumber() As Object
                Get
                    Return Me("KubunNumber")
                End Get
                Set(ByVal value As Object)
                    Me("KubunNumber") = value
                End Set
            End Property

            ''' <summary>
            ''' DataRow.IsNull is true only for DBNull, so an empty string stored in KubunNumber
            ''' counts as not null. KubunNumber is the only column that has such a method in this
            ''' class.
            ''' </summary>
            Public Function IsKubunNumberNull() As Boolean
                Return Me.IsNull("KubunNumber")
            End Function

            ''' <summary>
            ''' KubunNumberKbn has no Object twin and no IsNull method. Through these members, a
            ''' null column can't be told apart from the value NBool returns for it; only
            ''' DataRow.IsNull("KubunNumberKbn") shows the difference.
            ''' </summary>
            Public Property KubunNumberKbn() As Boolean
                Get
                    Return NBool(Me("KubunNumberKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KubunNumberKbn") = value
                End Set
            End Property

            ''' <summary>
            ''' NaibuKubunNumber and FixKubunNumber have only String accessors. A null in either is
            ''' visible only through DataRow.IsNull with the column name.
            ''' </summary>
            Public Property NaibuKubunNumber() As String
                Get
                    Return NStr(Me("NaibuKubunNumber"))
                End Get
                Set(ByVal value As String)
                    Me("NaibuKubunNumber") = value
                End Set
            End Property

            Public Property FixKubunNumber() As String
                Get
                    Return NStr(Me("FixKubunNumber"))
                End Get
                Set(ByVal value As String)
                    Me("FixKubunNumber") = value
                End Set
            End Property

            Public Property BeppyoNumber() As String
                Get
                    Return NStr(Me("BeppyoNumber"))
                End Get
                Set(ByVal value As String)
                    Me("BeppyoNumber") = value
                End Set
            End Property

            ''' <summary>
            ''' NBeppyoNumber is the same raw-value twin as NKubunNumber, here for BeppyoNumber.
            ''' BeppyoNumberButsuri, just below, has no such twin.
            ''' </summary>
            Public Property NBeppyoNumber() As Object
                Get
                    Return Me("BeppyoNumber")
                End Get
                Set(ByVal value As Object)
                    Me("BeppyoNumber") = value
                End Set
            End Property

            Public Property BeppyoNumberButsuri() As String
                Get
                    Return NStr(Me("BeppyoNumberButsuri"))
                End Get
                Set(ByVal value As String)
                    Me("BeppyoNumberButsuri") = value
                End Set
            End Property

            ''' <summary>
            ''' Koban is read through NStr. Clearing the column to DBNull is done through NKoban,
            ''' because this setter takes only a String.
            ''' </summary>
            Public Property Koban() As String
                Get
                    Return NStr(Me("Koban"))
                End Get
                Set(ByVal value As String)
                    Me("Koban") = value
                End Set
            End Property

            Public Property NKoban() As Object
                Get
                    Return Me("Koban")
                End Get
                Set(ByVal value As Object)
                    Me("Koban") = value
                End Set
            End Property

            ''' <summary>
            ''' KobanButsuri has no Object twin, unlike Koban and KobanName on either side of it.
            ''' </summary>
            Public Property KobanButsuri() As String
                Get
                    Return NStr(Me("KobanButsuri"))
                End Get
                Set(ByVal value As String)
                    Me("KobanButsuri") = value
                End Set
            End Property

            Public Property KobanName() As String
                Get
                    Return NStr(Me("KobanName"))
                End Get
                Set(ByVal value As String)
                    Me("KobanName") = value
                End Set
            End Property

            ''' <summary>
            ''' NKobanName passes DBNull through unchanged in both directions, so a caller can tell
            ''' an unset KobanName from one that was read through NStr.
            ''' </summary>
            Public Property NKobanName() As Object
                Get
                    Return Me("KobanName")
                End Get
                Set(ByVal value As Object)
                    Me("KobanName") = value
                End Set
            End Property

            Public Property BeppyoName() As String
                Get
                    Return NStr(Me("BeppyoName"))
                End Get
                Set(ByVal value As String)
                    Me("BeppyoName") = value
                End Set
            End Property

            ''' <summary>
            ''' NBeppyoName is the raw Object access to BeppyoName, with the same DBNull behaviour
            ''' as the other N-prefixed properties.
            ''' </summary>
            Public Property NBeppyoName() As Object
                Get
                    Return Me("BeppyoName")
                End Get
                Set(ByVal value As Object)
                    Me("BeppyoName") = value
                End Set
            End Property

            Public Property SochihoName() As String
                Get
                    Return NStr(Me("SochihoName"))
                End Get
                Set(ByVal value As String)
                    Me("SochihoName") = value
                End Set
            End Property

            ''' <summary>
            ''' NSochihoName is the raw Object access to SochihoName. A non-string value assigned
            ''' here is converted to String by the row.
            ''' </summary>
            Public Property NSochihoName() As Object
                Get
                    Return Me("SochihoName")
                End Get
                Set(ByVal value As Object)
                    Me("SochihoName") = value
                End Set
            End Property

            ''' <summary>
            ''' Each of the seven text columns from TekiyojokoJoMae to TekiyojokoGoIko comes as a
            ''' pair. One member is a String property read through NStr; the other is an N-prefixed
            ''' Object twin that returns DBNull as it is.
            ''' </summary>
            Public Property TekiyojokoJoMae() As String
                Get
                    Return NStr(Me("TekiyojokoJoMae"))
                End Get
                Set(ByVal value As String)
                    Me("TekiyojokoJoMae") = value
                End Set
            End Property

            Public Property NTekiyojokoJoMae() As Object
                Get
                    Return Me("TekiyojokoJoMae")
                End Get
                Set(ByVal value As Object)
                    Me("TekiyojokoJoMae") = value
                End Set
            End Property

            Public Property TekiyojokoJo() As String
                Get
                    Return NStr(Me("TekiyojokoJo"))
                End Get
                Set(ByVal value As String)
                    Me("TekiyojokoJo") = value
                End Set
            End Property

            ''' <summary>
            ''' NTekiyojokoJo is the Object twin of TekiyojokoJo, and the route for writing
            ''' DBNull.Value to that column.
            ''' </summary>
            Public Property NTekiyojokoJo() As Object
                Get
                    Return Me("TekiyojokoJo")
                End Get
                Set(ByVal value As Object)
                    Me("TekiyojokoJo") = value
                End Set
            End Property

            Public Property TekiyojokoJoKo() As String
                Get
                    Return NStr(Me("TekiyojokoJoKo"))
                End Get
                Set(ByVal value As String)
                    Me("TekiyojokoJoKo") = value
                End Set
            End Property

            Public Property NTekiyojokoJoKo() As Object
                Get
                    Return Me("TekiyojokoJoKo")
                End Get
                Set(ByVal value As Object)
                    Me("TekiyojokoJoKo") = value
                End Set
            End Property

            ''' <summary>
            ''' The property name keeps the column's capital J. Changing the case in the indexer
            ''' string alone would make it disagree with the column added in the table constructor.
            ''' </summary>
            Public Property TekiyoJokoKo() As String
                Get
                    Return NStr(Me("TekiyoJokoKo"))
                End Get
                Set(ByVal value As String)
                    Me("TekiyoJokoKo") = value
                End Set
            End Property

            Public Property NTekiyoJokoKo() As Object
                Get
                    Return Me("TekiyoJokoKo")
                End Get
                Set(ByVal value As Object)
                    Me("TekiyoJokoKo") = value
                End Set
            End Property

            Public Property TekiyoJokoKoGo() As String
                Get
                    Return NStr(Me("TekiyoJokoKoGo"))
                End Get
                Set(ByVal value As String)
                    Me("TekiyoJokoKoGo") = value
                End Set
            End Property

            ''' <summary>
            ''' NTekiyoJokoKoGo is the raw Object access to TekiyoJokoKoGo, the second capital-J
            ''' column.
            ''' </summary>
            Public Property NTekiyoJokoKoGo() As Object
                Get
                    Return Me("TekiyoJokoKoGo")
                End Get
                Set(ByVal value As Object)
                    Me("TekiyoJokoKoGo") = value
                End Set
            End Property

            Public Property TekiyojokoGo() As String
                Get
                    Return NStr(Me("TekiyojokoGo"))
                End Get
                Set(ByVal value As String)
                    Me("TekiyojokoGo") = value
                End Set
            End Property

            Public Property NTekiyojokoGo() As Object
                Get
                    Return Me("TekiyojokoGo")
                End Get
                Set(ByVal value As Object)
                    Me("TekiyojokoGo") = value
                End Set
            End Property

            Public Property TekiyojokoGoIko() As String
                Get
                    Return NStr(Me("TekiyojokoGoIko"))
                End Get
                Set(ByVal value As String)
                    Me("TekiyojokoGoIko") = value
                End Set
            End Property

            ''' <summary>
            ''' NTekiyojokoGoIko is the last of the seven Object twins. Reading it gives either the
            ''' stored String or DBNull.
            ''' </summary>
            Public Property NTekiyojokoGoIko() As Object
                Get
                    Return Me("TekiyojokoGoIko")
                End Get
                Set(ByVal value As Object)
                    Me("TekiyojokoGoIko") = value
                End Set
            End Property

            ''' <summary>
            ''' The three Inyo columns have String accessors only. Their null state can be checked
            ''' only through DataRow.IsNull with the column name.
            ''' </summary>
            Public Property InyoCalcKbn() As String
                Get
                    Return NStr(Me("InyoCalcKbn"))
                End Get
                Set(ByVal value As String)
                    Me("InyoCalcKbn") = value
                End Set
            End Property

            Public Property InyoTableName() As String
                Get
                    Return NStr(Me("InyoTableName"))
                End Get
                Set(ByVal value As String)
                    Me("InyoTableName") = value
                End Set
            End Property

            Public Property InyoColName() As String
                Get
                    Return NStr(Me("InyoColName"))
                End Get
                Set(ByVal value As String)
                    Me("InyoColName") = value
                End Set
            End Property

            ''' <summary>
            ''' KubunNumberSub goes through NInt. The NKubunNumberSub twin below returns the boxed
            ''' Integer or DBNull, which is how a caller can tell an unset value from the one NInt
            ''' yields.
            ''' </summary>
            Public Property KubunNumberSub() As Integer
                Get
                    Return NInt(Me("KubunNumberSub"))
                End Get
                Set(ByVal value As Integer)
                    Me("KubunNumberSub") = value
                End Set
            End Property

            ''' <summary>
            ''' The setter accepts any Object. A string such as "3" is converted to the Integer
            ''' column type on assignment, while a non-numeric string throws ArgumentException.
            ''' </summary>
            Public Property NKubunNumberSub() As Object
                Get
                    Return Me("KubunNumberSub")
                End Get
                Set(ByVal value As Object)
                    Me("KubunNumberSub") = value
                End Set
            End Property

            ''' <summary>
            ''' ShiyoKaisu goes through NDec and has no Object twin, so its null state shows only
            ''' through DataRow.IsNull.
            ''' </summary>
            Public Property ShiyoKaisu() As Decimal
                Get
                    Return NDec(Me("ShiyoKaisu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShiyoKaisu") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' The RowVersion byte array is cast directly, so reading it while the column
                    ' holds DBNull throws InvalidCastException.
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
                    ' LastUpdateTime is cast directly as well. On a row where it was never set or
                    ' filled, reading it throws InvalidCastException instead of returning a
                    ' default date.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
