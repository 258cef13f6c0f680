Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsC07x02Meisai, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsC07x02MeisaiData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Sets the DataSet's name and adds its one table, which the M_HtsC07x02Meisai property
        ''' then finds by name.
        ''' </summary>
        Public Sub New()
            MyBase.New("HtsC07x02MeisaiData")
            Me.Tables.Add(New M_HtsC07x02MeisaiDataTable())
        End Sub

        ''' <summary>
        ''' The literal "M_HtsC07x02Meisai" must match the name the table constructor passes to its
        ''' base. On a mismatch the collection returns Nothing, CType passes it through, and the
        ''' caller gets a NullReferenceException on first use.
        ''' </summary>
        Public ReadOnly Property M_HtsC07x02Meisai() As M_HtsC07x02MeisaiDataTable
            Get
                Return CType(Me.Tables("M_HtsC07x02Meisai"), M_HtsC07x02MeisaiDataTable)
            End Get
        End Property

        ''' <summary>
        ''' A row is created with NewM_HtsC07x02MeisaiRow, filled, and attached with
        ''' AddM_HtsC07x02MeisaiRow. It is later located by its three identifying values through
        ''' FindByJimushoIDNaibuIDMeisaiID.
        ''' </summary>
        <Serializable()>
        Public Class M_HtsC07x02MeisaiDataTable
            Inherits TypedDataTable(Of M_HtsC07x02MeisaiRow)

            ''' <summary>
            ''' Columns.Add appends, so this order fixes column ordinals. No column gets a default
            ''' value, so every column of a new row starts as DBNull.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_HtsC07x02Meisai")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("MeisaiID", GetType(Integer))
                Me.Columns.Add("DofukenKojoMisaiGaikokuzei", GetType(Decimal))
                Me.Columns.Add("DofukenTokiKojogaku", GetType(Decimal))
                Me.Columns.Add("DofukenYokukiKurikoshigaku", GetType(Decimal))
                Me.Columns.Add("ShichosonKojoMisaiGaikokuzei", GetType(Decimal))
                Me.Columns.Add("ShichosonTokiKojogaku", GetType(Decimal))
                Me.Columns.Add("ShichosonYokukiKurikoshigaku", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                ' FindByJimushoIDNaibuIDMeisaiID passes its values to FindRow in the same order as
                ' the three column names given here. Keep the two lists aligned whenever either
                ' one changes.
                Me.SetPrimaryKey("JimushoID", "NaibuID", "MeisaiID")
            End Sub

            ''' <summary>
            ''' The row is returned detached, with every column DBNull. CType throws
            ''' InvalidCastException if NewRow yields a row of another class.
            ''' </summary>
            Public Function NewM_HtsC07x02MeisaiRow() As M_HtsC07x02MeisaiRow
                Return CType(Me.NewRow(), M_HtsC07x02MeisaiRow)
            End Function

            ''' <summary>
            ''' Fill JimushoID, NaibuID and MeisaiID before this call so the row can be found by
            ''' FindByJimushoIDNaibuIDMeisaiID. Rows.Add throws ArgumentException for a row that
            ''' already belongs to a table.
            ''' </summary>
            Public Sub AddM_HtsC07x02MeisaiRow(ByVal row As M_HtsC07x02MeisaiRow)
                Me.Rows.Add(row)
            End Sub

            ''' <summary>
            ''' The three arguments go straight to FindRow in JimushoID, NaibuID, MeisaiID order,
            ''' and whatever FindRow returns for a key with no row is returned unchanged.
            ''' </summary>
            Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsC07x02MeisaiRow
                Return Me.FindRow(JimushoID, NaibuID, MeisaiID)
            End Function

        End Class

        ''' <summary>
        ''' Each amount column has an N-prefixed Object property, but none has an IsXNull helper. To
        ''' test for unset, compare the N property with DBNull.Value. Only some amount columns have
        ''' a SetXNull helper.
        ''' </summary>
        Public Class M_HtsC07x02MeisaiRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' Friend, so code outside this assembly gets rows from NewM_HtsC07x02MeisaiRow rather
            ''' than constructing them.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' JimushoID is one of the three columns that FindByJimushoIDNaibuIDMeisaiID matches
            ''' on, so changing it on an added row changes the key it is found under.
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

            Public Property DofukenKojoMisaiGaikokuzei() As Decimal
                Get
                    ' Goes through NDec, so NDec decides what an unset amount reads as. Compare
                    ' NDofukenKojoMisaiGaikokuzei with DBNull.Value to detect that case.
                    Return NDec(Me("DofukenKojoMisaiGaikokuzei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("DofukenKojoMisaiGaikokuzei") = value
                End Set
            End Property

            Public Property NDofukenKojoMisaiGaikokuzei() As Object
                Get
                    Return Me("DofukenKojoMisaiGaikokuzei")
                End Get
                Set(ByVal value As Object)
                    Me("DofukenKojoMisaiGaikokuzei") = value
                End Set
            End Property

            ''' <summary>
            ''' The Decimal setter cannot store "empty": assigning 0 stores zero, whereas this call
            ''' stores DBNull, and NDofukenKojoMisaiGaikokuzei then returns DBNull.Value.
            ''' </summary>
            Public Sub SetDofukenKojoMisaiGaikokuzeiNull()
                Me("DofukenKojoMisaiGaikokuzei") = Global.System.Convert.DBNull
            End Sub

            Public Property DofukenTokiKojogaku() As Decimal
                Get
                    Return NDec(Me("DofukenTokiKojogaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("DofukenTokiKojogaku") = value
                End Set
            End Property

            ''' <summary>
            ''' This column has no SetNull helper, so assigning DBNull.Value here is the typed way
            ''' to empty it. A value the column cannot convert to Decimal makes the assignment
            ''' throw.
            ''' </summary>
            Public Property NDofukenTokiKojogaku() As Object
                Get
                    Return Me("DofukenTokiKojogaku")
                End Get
                Set(ByVal value As Object)
                    Me("DofukenTokiKojogaku") = value
                End Set
            End Property

            Public Property DofukenYokukiKurikoshigaku() As Decimal
                Get
                    ' No member of this row computes this amount from the two before it, so the
                    ' code that fills the row must set it itself.
                    Return NDec(Me("DofukenYokukiKurikoshigaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("DofukenYokukiKurikoshigaku") = value
                End Set
            End Property

            Public Property NDofukenYokukiKurikoshigaku() As Object
                Get
                    Return Me("DofukenYokukiKurikoshigaku")
                End Get
                Set(ByVal value As Object)
                    Me("DofukenYokukiKurikoshigaku") = value
                End Set
            End Property

            Public Sub SetDofukenYokukiKurikoshigakuNull()
                Me("DofukenYokukiKurikoshigaku") = Global.System.Convert.DBNull
            End Sub

            Public Property ShichosonKojoMisaiGaikokuzei() As Decimal
                Get
                    ' The municipal group repeats the prefectural group as separate columns, and
                    ' nothing copies values between the two groups.
                    Return NDec(Me("ShichosonKojoMisaiGaikokuzei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonKojoMisaiGaikokuzei") = value
                End Set
            End Property

            Public Property NShichosonKojoMisaiGaikokuzei() As Object
                Get
                    Return Me("ShichosonKojoMisaiGaikokuzei")
                End Get
                Set(ByVal value As Object)
                    Me("ShichosonKojoMisaiGaikokuzei") = value
                End Set
            End Property

            Public Sub SetShichosonKojoMisaiGaikokuzeiNull()
                Me("ShichosonKojoMisaiGaikokuzei") = Global.System.Convert.DBNull
            End Sub

            Public Property ShichosonTokiKojogaku() As Decimal
                Get
                    Return NDec(Me("ShichosonTokiKojogaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonTokiKojogaku") = value
                End Set
            End Property

            ''' <summary>
            ''' As with DofukenTokiKojogaku, there is no SetNull helper here, so clear the column by
            ''' assigning DBNull.Value through this property.
            ''' </summary>
            Public Property NShichosonTokiKojogaku() As Object
                Get
                    Return Me("ShichosonTokiKojogaku")
                End Get
                Set(ByVal value As Object)
                    Me("ShichosonTokiKojogaku") = value
                End Set
            End Property

            Public Property ShichosonYokukiKurikoshigaku() As Decimal
                Get
                    Return NDec(Me("ShichosonYokukiKurikoshigaku"))
                End Get
                Set(ByVal value As Decimal)
                    Me("ShichosonYokukiKurikoshigaku") = value
                End Set
            End Property

            Public Property NShichosonYokukiKurikoshigaku() As Object
                Get
                    Return Me("ShichosonYokukiKurikoshigaku")
                End Get
                Set(ByVal value As Object)
                    Me("ShichosonYokukiKurikoshigaku") = value
                End Set
            End Property

            Public Sub SetShichosonYokukiKurikoshigakuNull()
                Me("ShichosonYokukiKurikoshigaku") = Global.System.Convert.DBNull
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
                ' Returns the column to DBNull, the state a new row starts in, after which
                ' IsRowVersionNull returns True.
                Me("RowVersion") = Global.System.Convert.DBNull
            End Sub

            Public Property LastUpdateUserID() As String
                Get
                    ' NStr decides what an unset user ID reads as. Use IsLastUpdateUserIDNull to
                    ' tell unset apart from a stored value.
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
                    ' Throws InvalidCastException while the column is DBNull, so guard the read
                    ' with IsLastUpdateTimeNull on new rows.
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
                ' The Date setter cannot store "empty", so this helper is the typed way to clear
                ' the timestamp back to DBNull.
                Me("LastUpdateTime") = Global.System.Convert.DBNull
            End Sub

        End Class

    End Class

End Namespace
