Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC20x04x02Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC20x04x02MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Sets the DataSet's name and adds its single table, which the M_HtsC20x04x02Meisai
        ''' property then finds by name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC20x04x02MeisaiData")
            Me.Tables.Add(New M_HtsC20x04x02MeisaiDataTable())
        End Sub

        ''' <summary>
        ''' The literal "M_HtsC20x04x02Meisai" must match the table constructor's name. If it does
        ''' not, the collection returns Nothing, CType passes it through, and the caller hits a
        ''' NullReferenceException on first use.
        ''' </summary>
        Public ReadOnly Property M_HtsC20x04x02Meisai() As M_HtsC20x04x02MeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsC20x04x02Meisai"), M_HtsC20x04x02MeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Rows are created with NewM_HtsC20x04x02MeisaiRow, filled through the typed properties,
        ''' and attached with AddM_HtsC20x04x02MeisaiRow. Key uniqueness is checked only at that
        ''' last step.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsC20x04x02MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsC20x04x02MeisaiRow)

            ''' <summary>
            ''' Columns.Add appends, so this order fixes each column's ordinal. Without default
            ''' values, every column of a new row starts as DBNull.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsC20x04x02Meisai")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("TodofukenCode", GetType(String))
                Me.Columns.Add("ShikuchosonCode", GetType(String))
                Me.Columns.Add("ShikuchosonName", GetType(String))
                Me.Columns.Add("JugyoshaSu", GetType(Decimal))
                Me.Columns.Add("AnbunKokuzeiKojoGendogaku", GetType(Decimal))
                Me.Columns.Add("Zeiritsu", GetType(Decimal))
                Me.Columns.Add("ShichosonZeiKojoGendogaku", GetType(Decimal))
                Me.Columns.Add("HoseigoJugyoshaSu", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' The True argument makes JimushoID, NaibuID and MeisaiID the primary key and
                ' forbids DBNull in them. For example, rows (J1, 5, 1) and (J1, 5, 2) can both be
                ' added, but a second (J1, 5, 1) throws ConstraintException, and a row added with
                ' MeisaiID still DBNull is rejected.
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.Columns("JimushoID"), Me.Columns("NaibuID"), Me.Columns("MeisaiID")}, True))
            End Sub

            ''' <summary>
            ''' The row is returned detached, with every column DBNull, and is not in Rows until
            ''' added. CType throws InvalidCastException if NewRow yields another row class.
            ''' </summary>
            Public Function NewM_HtsC20x04x02MeisaiRow() As M_HtsC20x04x02MeisaiRow
                Return CType(Me.NewRow(), M_HtsC20x04x02MeisaiRow)
            End Function

            ''' <summary>
            ''' Set all three key columns first, since Rows.Add checks them against existing rows. A
            ''' row that already belongs to a table makes this throw ArgumentException.
            ''' </summary>
            Public Sub AddM_HtsC20x04x02MeisaiRow(ByVal row As M_HtsC20x04x02MeisaiRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        ''' <summary>
        ''' Most columns come with an IsXNull test and a SetXNull clear, and numeric columns also
        ''' have an N-prefixed Object property. The helpers differ per column, so check which ones a
        ''' column has before relying on them.
        ''' </summary>
        Public Class M_HtsC20x04x02MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so code outside this assembly obtains rows through
            ''' NewM_HtsC20x04x02MeisaiRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' This is a key column, so it must be non-null before Add, and assigning DBNull to it
            ''' on an added row throws.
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
                    ' Goes through NStr, so NStr decides what an unset code reads as.
                    ' IsTodofukenCodeNull is the way to tell unset apart from a stored code.
                    Return NStr(Me("TodofukenCode"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenCode") = value
                End Set
            End Property

            Public Function IsTodofukenCodeNull() As Boolean
                Return Me.IsNull("TodofukenCode")
            End Function

            Public Sub SetTodofukenCodeNull()
                Me("TodofukenCode") = Global.System.Convert.DBNull
            End Sub

            Public Property ShikuchosonCode() As String
                Get
                    Return NStr(Me("ShikuchosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonCode") = value
                End Set
            End Property

            Public Function IsShikuchosonCodeNull() As Boolean
                Return Me.IsNull("ShikuchosonCode")
            End Function

            Public Sub SetShikuchosonCodeNull()
                Me("ShikuchosonCode") = Global.System.Convert.DBNull
            End Sub

            Public Property ShikuchosonName() As String
                Get
                    ' There is an IsShikuchosonNameNull test but no SetShikuchosonNameNull, so
                    ' empty this column by assigning DBNull.Value through the row indexer.
                    Return NStr(Me("ShikuchosonName"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonName") = value
                End Set
            End Property

            Public Function IsShikuchosonNameNull() As Boolean
                Return Me.IsNull("ShikuchosonName")
            End Function

            Public Property JugyoshaSu() As Decimal
                Get
                    ' Read through NDec, so an unset count reads as whatever NDec returns.
                    ' IsJugyoshaSuNull distinguishes unset from a stored zero.
                    Return NDec(Me("JugyoshaSu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JugyoshaSu") = value
                End Set
            End Property

            Public Property NJugyoshaSu() As Object
                Get
                    Return Me("JugyoshaSu")
                End Get
                Set(ByVal value As Object)
                    Me("JugyoshaSu") = value
                End Set
            End Property

            Public Function IsJugyoshaSuNull() As Boolean
                Return Me.IsNull("JugyoshaSu")
            End Function

            Public Sub SetJugyoshaSuNull()
                ' Needed because the Decimal setter stores 0 for zero: after this call
                ' IsJugyoshaSuNull returns True, but after assigning 0 it returns False.
                Me("JugyoshaSu") = Global.System.Convert.DBNull
            End Sub

            Public Property AnbunKokuzeiKojoGendogaku() As Decimal
                Get
                    ' This column has no IsNull or SetNull helper. Use NAnbunKokuzeiKojoGendogaku
                    ' both to test for DBNull.Value and to assign it.
                    Return NDec(Me("AnbunKokuzeiKojoGendogaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("AnbunKokuzeiKojoGendogaku") = value
                End Set
            End Property

            Public Property NAnbunKokuzeiKojoGendogaku() As Object
                Get
                    Return Me("AnbunKokuzeiKojoGendogaku")
                End Get
                Set(ByVal value As Object)
                    Me("AnbunKokuzeiKojoGendogaku") = value
                End Set
            End Property

            Public Property Zeiritsu() As Decimal
                Get
                    ' Stored as Decimal, and no member of this row computes
                    ' ShichosonZeiKojoGendogaku from it. Whoever fills the row sets both columns.
                    Return NDec(Me("Zeiritsu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Zeiritsu") = value
                End Set
            End Property

            Public Property NZeiritsu() As Object
                Get
                    Return Me("Zeiritsu")
                End Get
                Set(ByVal value As Object)
                    Me("Zeiritsu") = value
                End Set
            End Property

            Public Function IsZeiritsuNull() As Boolean
                Return Me.IsNull("Zeiritsu")
            End Function

            Public Sub SetZeiritsuNull()
                Me("Zeiritsu") = Global.System.Convert.DBNull
            End Sub

            Public Property ShichosonZeiKojoGendogaku() As Decimal
                Get
                    Return NDec(Me("ShichosonZeiKojoGendogaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonZeiKojoGendogaku") = value
                End Set
            End Property

            Public Property NShichosonZeiKojoGendogaku() As Object
                Get
                    ' Returns DBNull.Value when unset and accepts it to clear the column. A value
                    ' the column cannot convert to Decimal makes the assignment throw.
                    Return Me("ShichosonZeiKojoGendogaku")
                End Get
                Set(ByVal value As Object)
                    Me("ShichosonZeiKojoGendogaku") = value
                End Set
            End Property

            Public Function IsShichosonZeiKojoGendogakuNull() As Boolean
                Return Me.IsNull("ShichosonZeiKojoGendogaku")
            End Function

            Public Sub SetShichosonZeiKojoGendogakuNull()
                Me("ShichosonZeiKojoGendogaku") = Global.System.Convert.DBNull
            End Sub

            Public Property HoseigoJugyoshaSu() As Decimal
                Get
                    ' HoseigoJugyoshaSu is a separate column from JugyoshaSu, so assigning either
                    ' one leaves the other unchanged.
                    Return NDec(Me("HoseigoJugyoshaSu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("HoseigoJugyoshaSu") = value
                End Set
            End Property

            Public Property NHoseigoJugyoshaSu() As Object
                Get
                    Return Me("HoseigoJugyoshaSu")
                End Get
                Set(ByVal value As Object)
                    Me("HoseigoJugyoshaSu") = value
                End Set
            End Property

            Public Function IsHoseigoJugyoshaSuNull() As Boolean
                Return Me.IsNull("HoseigoJugyoshaSu")
            End Function

            Public Sub SetHoseigoJugyoshaSuNull()
                Me("HoseigoJugyoshaSu") = Global.System.Convert.DBNull
            End Sub

            Public Property RowVersion() As Byte()
                Get
                    ' CType of DBNull to Byte() throws InvalidCastException, so check
                    ' IsRowVersionNull first on a row whose version was never filled.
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
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' NStr decides what an unset user ID reads as, so use IsLastUpdateUserIDNull
                    ' to tell unset apart from a stored ID.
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
                Me("LastUpdateUserID") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateTime() As Date
                Get
                    ' Throws InvalidCastException while the column is DBNull, as on a new row, so
                    ' guard the read with IsLastUpdateTimeNull.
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
                ' The Date setter cannot store "empty", so this is the typed way to return the
                ' timestamp to DBNull.
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
