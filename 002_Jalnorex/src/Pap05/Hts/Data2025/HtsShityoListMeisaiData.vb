Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsShityoListMeisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsShityoListMeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with one table whose own constructor defines every column and the key, so
        ''' a new instance is ready to take rows with no further setup.
        ''' </summary>
        Public Sub New()
            ' This is the DataSet name, which the DataSet uses, for example as the root element
            ' when the set is written as XML, so renaming it changes that output.
            MyBase.New("HtsShityoListMeisaiData")
            ' This is the only table added here, so Tables(0) and the M_HtsShityoListMeisai
            ' property refer to the same instance.
            Me.Tables.Add(New M_HtsShityoListMeisaiDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name on every call instead of keeping a field, so it always
        ''' returns whatever the Tables collection currently holds under that name.
        ''' </summary>
        Public ReadOnly Property M_HtsShityoListMeisai() As M_HtsShityoListMeisaiDataTable
            Get
                ' The name must match the one passed to MyBase.New in the table constructor. If
                ' the two differ, the collection lookup returns Nothing, this property returns
                ' Nothing, and callers then fail on a null reference.
                Return CType(Me.Tables("M_HtsShityoListMeisai"), M_HtsShityoListMeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Typed table whose rows are M_HtsShityoListMeisaiRow. The generic base supplies the
        ''' SetPrimaryKey and FindRow helpers that the constructor and the Find method below rely
        ''' on.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsShityoListMeisaiDataTable
            Inherits TypedDataTable(Of M_HtsShityoListMeisaiRow)

            ''' <summary>
            ''' Declares 34 columns in a fixed order. Lookups by name do not depend on that order,
            ''' but ordinals and ItemArray positions do. For example, JimushoID follows 24 columns
            ''' (LastUpdateUserID through ShichosonName), so it is ordinal 24. Inserting a column
            ''' earlier in this list shifts every later index.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsShityoListMeisai")
                ' These names are the strings that each row accessor indexes by. A spelling
                ' mismatch between the two places compiles cleanly but makes the DataRow indexer
                ' throw ArgumentException at run time.
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' Amount columns are typed Decimal, so values written through the row setters keep
                ' exact decimal digits instead of being rounded to binary floating point.
                Me.Columns.Add("HojinRaikiyoteiNofu", GetType(Decimal))
                ' Kbn columns are typed Boolean, so the row exposes them as True/False and the
                ' column rejects values that cannot convert to Boolean.
                Me.Columns.Add("HojinRaikiyoteiNofuKbn", GetType(Boolean))
                Me.Columns.Add("KintoRaikiyoteiNofu", GetType(Decimal))
                Me.Columns.Add("KintoRaikiyoteiNofuKbn", GetType(Boolean))
                Me.Columns.Add("HojinShinkokuNofuUp", GetType(Decimal))
                Me.Columns.Add("HojinShinkokuNofuDown", GetType(Decimal))
                Me.Columns.Add("KintoShinkokuNofuUp", GetType(Decimal))
                Me.Columns.Add("KintoShinkokuNofuDown", GetType(Decimal))
                Me.Columns.Add("ShichosonNenzei", GetType(Decimal))
                Me.Columns.Add("ShichosonChukanNofu", GetType(Decimal))
                Me.Columns.Add("ShichosonShinkokuNofuUp", GetType(Decimal))
                Me.Columns.Add("ShichosonShinkokuNofuDown", GetType(Decimal))
                Me.Columns.Add("ShichosonMikomiNofu", GetType(Decimal))
                Me.Columns.Add("ShichosonSashihikiNofuUp", GetType(Decimal))
                Me.Columns.Add("ShichosonSashihikiNofuDown", GetType(Decimal))
                Me.Columns.Add("ShichosonRaikiyoteiNofu", GetType(Decimal))
                Me.Columns.Add("HojinNofuGaku", GetType(Decimal))
                Me.Columns.Add("HojinChukanNofu", GetType(Decimal))
                Me.Columns.Add("KintoNofuGaku", GetType(Decimal))
                Me.Columns.Add("KintoChukanNofu", GetType(Decimal))
                ' Name and code columns are typed String, so comparisons and sorting on them are
                ' textual, not numeric.
                Me.Columns.Add("TodofukenName", GetType(String))
                Me.Columns.Add("ShichosonName", GetType(String))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("ShichosonCode", GetType(String))
                Me.Columns.Add("HojinMikomiNofu", GetType(Decimal))
                Me.Columns.Add("HojinSashihikiNofuUp", GetType(Decimal))
                Me.Columns.Add("HojinSashihikiNofuDown", GetType(Decimal))
                Me.Columns.Add("KintoMikomiNofu", GetType(Decimal))
                Me.Columns.Add("KintoSashihikiNofuUp", GetType(Decimal))
                Me.Columns.Add("KintoSashihikiNofuDown", GetType(Decimal))
                ' RowVersion holds a byte array. It starts as DBNull on a new row, and its getter
                ' casts directly, so it must be assigned or null-checked before it is read.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                ' Must run after the Columns.Add calls because the key names those columns. The
                ' key order is (JimushoID, NaibuID, MeisaiID), and FindByJimushoIDNaibuIDMeisaiID
                ' passes its values in that same order.
                Me.SetPrimaryKey("JimushoID", "NaibuID", "MeisaiID")
            End Sub

            ''' <summary>
            ''' Returns a detached row that carries this table's schema. The row is not in Rows, and
            ''' is not checked against the key, until it is passed to AddM_HtsShityoListMeisaiRow.
            ''' </summary>
            Public Function NewM_HtsShityoListMeisaiRow() As M_HtsShityoListMeisaiRow
                ' The cast succeeds only because the base table builds its rows as
                ' M_HtsShityoListMeisaiRow. If it built any other row class, this line would throw
                ' InvalidCastException.
                Return CType(Me.NewRow(), M_HtsShityoListMeisaiRow)
            End Function

            ''' <summary>
            ''' Rows.Add is where the table enforces its constraints, so a row that conflicts with
            ''' the key set up in the constructor is rejected here, not when it was created.
            ''' </summary>
            Public Sub AddM_HtsShityoListMeisaiRow(ByVal row As M_HtsShityoListMeisaiRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' Values reach FindRow in key order. For example, ("X", 2, 5) looks for JimushoID "X",
            ''' NaibuID 2, MeisaiID 5. Because NaibuID and MeisaiID are both Integer, swapping them
            ''' still compiles but searches for a different row.
            ''' </summary>
            Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsShityoListMeisaiRow
                Return Me.FindRow(JimushoID, NaibuID, MeisaiID)
            End Function

        End Class

        ''' <summary>
        ''' Row class whose properties wrap the untyped DataRow indexer by column name. String,
        ''' Decimal, Boolean and Integer columns are read through the N-prefixed helpers, while the
        ''' Date and Byte() columns are cast directly.
        ''' </summary>
        Public Class M_HtsShityoListMeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend constructor taking a DataRowBuilder, which user code cannot create, so rows
            ''' are obtained through NewM_HtsShityoListMeisaiRow on the table.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' The stored value goes through NStr before it is returned.
                    ' IsLastUpdateUserIDNull reads the DBNull state directly, so use it whenever a
                    ' missing value must be told apart from a present one.
                    Return NStr(Me("LastUpdateUserID"))
                End Get
                Set(ByVal value As String)
                    Me("LastUpdateUserID") = value
                End Set
            End Property

            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull("LastUpdateUserID")
            End Function

            Public Sub SetLastUpdateUserIDNull()
                ' Writes DBNull.Value, after which IsLastUpdateUserIDNull returns True until a
                ' string is assigned again.
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' Direct cast: CType from DBNull to Date throws InvalidCastException, so a row
                    ' that has not been stamped must be checked with IsLastUpdateTimeNull before
                    ' this getter is read.
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull("LastUpdateTime")
            End Function

            Public Sub SetLastUpdateTimeNull()
                ' After this call the LastUpdateTime getter throws until a date is assigned again,
                ' because that getter casts without a null check.
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

            Public Property HojinRaikiyoteiNofu() As Decimal
                Get
                    ' The amount is returned after passing through NDec. IsHojinRaikiyoteiNofuNull
                    ' is the way to see whether the column actually holds DBNull.
                    Return NDec(Me("HojinRaikiyoteiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinRaikiyoteiNofu") = value
                End Set
            End Property

            Public Function IsHojinRaikiyoteiNofuNull() As Boolean
                Return Me.IsNull("HojinRaikiyoteiNofu")
            End Function

            Public Sub SetHojinRaikiyoteiNofuNull()
                ' Clears the amount to DBNull, which IsHojinRaikiyoteiNofuNull then reports as
                ' True.
                Me("HojinRaikiyoteiNofu") = Global.System.Convert.DBNull
            End Sub

            Public Property HojinRaikiyoteiNofuKbn() As Boolean
                Get
                    ' The flag is returned after passing through NBool.
                    ' IsHojinRaikiyoteiNofuKbnNull tells an unset flag apart from one that is
                    ' stored.
                    Return NBool(Me("HojinRaikiyoteiNofuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("HojinRaikiyoteiNofuKbn") = value
                End Set
            End Property

            Public Function IsHojinRaikiyoteiNofuKbnNull() As Boolean
                Return Me.IsNull("HojinRaikiyoteiNofuKbn")
            End Function

            Public Property KintoRaikiyoteiNofu() As Decimal
                Get
                    Return NDec(Me("KintoRaikiyoteiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KintoRaikiyoteiNofu") = value
                End Set
            End Property

            Public Function IsKintoRaikiyoteiNofuNull() As Boolean
                Return Me.IsNull("KintoRaikiyoteiNofu")
            End Function

            Public Sub SetKintoRaikiyoteiNofuNull()
                Me("KintoRaikiyoteiNofu") = Global.System.Convert.DBNull
            End Sub

            Public Property KintoRaikiyoteiNofuKbn() As Boolean
                Get
                    Return NBool(Me("KintoRaikiyoteiNofuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("KintoRaikiyoteiNofuKbn") = value
                End Set
            End Property

            Public Function IsKintoRaikiyoteiNofuKbnNull() As Boolean
                Return Me.IsNull("KintoRaikiyoteiNofuKbn")
            End Function

            ''' <summary>
            ''' The Up and Down values live in separate columns and are read and written
            ''' independently. This class does not relate one to the other, so any rule between them
            ''' is kept by callers.
            ''' </summary>
            Public Property HojinShinkokuNofuUp() As Decimal
                Get
                    Return NDec(Me("HojinShinkokuNofuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinShinkokuNofuUp") = value
                End Set
            End Property

            Public Property HojinShinkokuNofuDown() As Decimal
                Get
                    Return NDec(Me("HojinShinkokuNofuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinShinkokuNofuDown") = value
                End Set
            End Property

            Public Function IsHojinShinkokuNofuDownNull() As Boolean
                Return Me.IsNull("HojinShinkokuNofuDown")
            End Function

            Public Property KintoShinkokuNofuUp() As Decimal
                Get
                    Return NDec(Me("KintoShinkokuNofuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KintoShinkokuNofuUp") = value
                End Set
            End Property

            Public Function IsKintoShinkokuNofuUpNull() As Boolean
                Return Me.IsNull("KintoShinkokuNofuUp")
            End Function

            Public Property KintoShinkokuNofuDown() As Decimal
                Get
                    Return NDec(Me("KintoShinkokuNofuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KintoShinkokuNofuDown") = value
                End Set
            End Property

            Public Property ShichosonNenzei() As Decimal
                Get
                    ' Same pattern as the other amounts: NDec on read, with IsShichosonNenzeiNull
                    ' available to detect DBNull.
                    Return NDec(Me("ShichosonNenzei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonNenzei") = value
                End Set
            End Property

            Public Function IsShichosonNenzeiNull() As Boolean
                Return Me.IsNull("ShichosonNenzei")
            End Function

            Public Property ShichosonChukanNofu() As Decimal
                Get
                    Return NDec(Me("ShichosonChukanNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonChukanNofu") = value
                End Set
            End Property

            Public Function IsShichosonChukanNofuNull() As Boolean
                Return Me.IsNull("ShichosonChukanNofu")
            End Function

            Public Sub SetShichosonChukanNofuNull()
                ' Writes DBNull.Value so IsShichosonChukanNofuNull returns True afterward.
                Me("ShichosonChukanNofu") = Global.System.Convert.DBNull
            End Sub

            Public Property ShichosonShinkokuNofuUp() As Decimal
                Get
                    Return NDec(Me("ShichosonShinkokuNofuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonShinkokuNofuUp") = value
                End Set
            End Property

            Public Function IsShichosonShinkokuNofuUpNull() As Boolean
                Return Me.IsNull("ShichosonShinkokuNofuUp")
            End Function

            Public Property ShichosonShinkokuNofuDown() As Decimal
                Get
                    Return NDec(Me("ShichosonShinkokuNofuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonShinkokuNofuDown") = value
                End Set
            End Property

            Public Function IsShichosonShinkokuNofuDownNull() As Boolean
                Return Me.IsNull("ShichosonShinkokuNofuDown")
            End Function

            Public Property ShichosonMikomiNofu() As Decimal
                Get
                    Return NDec(Me("ShichosonMikomiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonMikomiNofu") = value
                End Set
            End Property

            Public Function IsShichosonMikomiNofuNull() As Boolean
                Return Me.IsNull("ShichosonMikomiNofu")
            End Function

            ''' <summary>
            ''' The Sashihiki Up/Down pair is stored in two independent Decimal columns, like the
            ''' Shinkoku pair above, and each has its own null check.
            ''' </summary>
            Public Property ShichosonSashihikiNofuUp() As Decimal
                Get
                    Return NDec(Me("ShichosonSashihikiNofuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonSashihikiNofuUp") = value
                End Set
            End Property

            Public Function IsShichosonSashihikiNofuUpNull() As Boolean
                Return Me.IsNull("ShichosonSashihikiNofuUp")
            End Function

            Public Property ShichosonSashihikiNofuDown() As Decimal
                Get
                    Return NDec(Me("ShichosonSashihikiNofuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonSashihikiNofuDown") = value
                End Set
            End Property

            Public Function IsShichosonSashihikiNofuDownNull() As Boolean
                Return Me.IsNull("ShichosonSashihikiNofuDown")
            End Function

            Public Property ShichosonRaikiyoteiNofu() As Decimal
                Get
                    Return NDec(Me("ShichosonRaikiyoteiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonRaikiyoteiNofu") = value
                End Set
            End Property

            Public Function IsShichosonRaikiyoteiNofuNull() As Boolean
                Return Me.IsNull("ShichosonRaikiyoteiNofu")
            End Function

            ''' <summary>
            ''' Nofu amounts read through NDec. Their null checks are the only way to see a stored
            ''' DBNull.
            ''' </summary>
            Public Property HojinNofuGaku() As Decimal
                Get
                    Return NDec(Me("HojinNofuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinNofuGaku") = value
                End Set
            End Property

            Public Function IsHojinNofuGakuNull() As Boolean
                Return Me.IsNull("HojinNofuGaku")
            End Function

            Public Property HojinChukanNofu() As Decimal
                Get
                    Return NDec(Me("HojinChukanNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinChukanNofu") = value
                End Set
            End Property

            Public Function IsHojinChukanNofuNull() As Boolean
                Return Me.IsNull("HojinChukanNofu")
            End Function

            Public Property KintoNofuGaku() As Decimal
                Get
                    Return NDec(Me("KintoNofuGaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KintoNofuGaku") = value
                End Set
            End Property

            Public Function IsKintoNofuGakuNull() As Boolean
                Return Me.IsNull("KintoNofuGaku")
            End Function

            Public Property KintoChukanNofu() As Decimal
                Get
                    Return NDec(Me("KintoChukanNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KintoChukanNofu") = value
                End Set
            End Property

            Public Function IsKintoChukanNofuNull() As Boolean
                Return Me.IsNull("KintoChukanNofu")
            End Function

            Public Property TodofukenName() As String
                Get
                    Return NStr(Me("TodofukenName"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenName") = value
                End Set
            End Property

            Public Function IsTodofukenNameNull() As Boolean
                Return Me.IsNull("TodofukenName")
            End Function

            Public Sub SetTodofukenNameNull()
                ' Writes DBNull.Value into the name column, which IsTodofukenNameNull then
                ' reports.
                Me("TodofukenName") = Global.System.Convert.DBNull
            End Sub

            Public Property ShichosonName() As String
                Get
                    Return NStr(Me("ShichosonName"))
                End Get
                Set(ByVal value As String)
                    Me("ShichosonName") = value
                End Set
            End Property

            Public Function IsShichosonNameNull() As Boolean
                Return Me.IsNull("ShichosonName")
            End Function

            Public Sub SetShichosonNameNull()
                Me("ShichosonName") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' First part of the table key. Changing it on a row already in the table changes that
            ''' row's key, so the table checks it against the other rows at assignment time.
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
                    ' The second key part is read through NInt. It is typed Integer, matching the
                    ' NaibuID parameter of FindByJimushoIDNaibuIDMeisaiID.
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property MeisaiID() As Integer
                Get
                    ' The third key part is read through NInt and is the last value passed to
                    ' FindRow.
                    Return NInt(Me("MeisaiID"))
                End Get
                Set(ByVal value As Integer)
                    Me("MeisaiID") = value
                End Set
            End Property

            Public Property ShichosonCode() As String
                Get
                    Return NStr(Me("ShichosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShichosonCode") = value
                End Set
            End Property

            Public Function IsShichosonCodeNull() As Boolean
                ' IsShichosonCodeNull separates a code that was never set from one that holds
                ' text.
                Return Me.IsNull("ShichosonCode")
            End Function

            Public Sub SetShichosonCodeNull()
                Me("ShichosonCode") = Global.System.Convert.DBNull
            End Sub

            ''' <summary>
            ''' The Hojin and Kinto Mikomi/Sashihiki amounts below follow the same NDec read and
            ''' Decimal write as the other amount columns.
            ''' </summary>
            Public Property HojinMikomiNofu() As Decimal
                Get
                    Return NDec(Me("HojinMikomiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinMikomiNofu") = value
                End Set
            End Property

            Public Property HojinSashihikiNofuUp() As Decimal
                Get
                    Return NDec(Me("HojinSashihikiNofuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinSashihikiNofuUp") = value
                End Set
            End Property

            Public Property HojinSashihikiNofuDown() As Decimal
                Get
                    Return NDec(Me("HojinSashihikiNofuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HojinSashihikiNofuDown") = value
                End Set
            End Property

            Public Property KintoMikomiNofu() As Decimal
                Get
                    Return NDec(Me("KintoMikomiNofu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KintoMikomiNofu") = value
                End Set
            End Property

            Public Property KintoSashihikiNofuUp() As Decimal
                Get
                    Return NDec(Me("KintoSashihikiNofuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KintoSashihikiNofuUp") = value
                End Set
            End Property

            Public Property KintoSashihikiNofuDown() As Decimal
                Get
                    Return NDec(Me("KintoSashihikiNofuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("KintoSashihikiNofuDown") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    ' Direct cast to Byte(), so reading this property on a row whose RowVersion is
                    ' DBNull, such as a freshly created row, throws InvalidCastException.
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull("RowVersion")
            End Function

            Public Sub SetRowVersionNull()
                ' Returns RowVersion to DBNull, after which its getter throws until a byte array
                ' is assigned.
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
