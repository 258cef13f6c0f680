Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiYakuinInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiYakuinInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Builds the set with its one table already attached, so M_CmmKomonsakiYakuinInfo returns
        ''' a usable table right after construction. The string given to the base becomes the
        ''' DataSetName.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiYakuinInfoData")
            Me.Tables.Add(New M_CmmKomonsakiYakuinInfoDataTable())
        End Sub

        ''' <summary>
        ''' Looks the table up by name in Tables and casts it. This works only while the literal
        ''' matches the name the table constructor passes to its base; if no table has that name,
        ''' the lookup yields Nothing and so does this property.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiYakuinInfo() As M_CmmKomonsakiYakuinInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiYakuinInfo"), M_CmmKomonsakiYakuinInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_CmmKomonsakiYakuinInfoDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiYakuinInfoRow)

            ''' <summary>
            ''' Adds 22 columns through Columns.Add(name, type). Each column left this way accepts
            ''' DBNull and has DBNull as its default. No primary key or unique constraint is set
            ''' here, so two rows with the same JimushoID and NaibuID are not rejected by this
            ''' table.
            ''' </summary>
            Public Sub New()
                MyBase.New("M_CmmKomonsakiYakuinInfo")
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("YakuinID", GetType(String))
                Me.Columns.Add("YakuinName", GetType(String))
                Me.Columns.Add("PostName", GetType(String))
                Me.Columns.Add("Ninki", GetType(String))
                ' ShuninDate, NinkiManryoDate, Birthday and LastUpdateTime are Date columns with
                ' no default value. A new row holds DBNull in them until each one is assigned, and
                ' their row getters cast without a null helper.
                Me.Columns.Add("ShuninDate", GetType(Date))
                Me.Columns.Add("NinkiManryoDate", GetType(Date))
                ' The four Decimal columns are read back through NDec, not cast directly as the
                ' Date columns are.
                Me.Columns.Add("MochiKabusu", GetType(Decimal))
                Me.Columns.Add("Haitokin", GetType(Decimal))
                Me.Columns.Add("YakuinHoshu", GetType(Decimal))
                Me.Columns.Add("YakuinShoyo", GetType(Decimal))
                Me.Columns.Add("TantoGyomu", GetType(String))
                Me.Columns.Add("Kankei", GetType(String))
                Me.Columns.Add("ZipCode", GetType(String))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("KeitaiTel", GetType(String))
                Me.Columns.Add("Birthday", GetType(Date))
                ' RowVersion stores the whole byte array as one cell value.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' Returns a detached row whose cells all hold DBNull. It is not in Rows until
            ''' AddM_CmmKomonsakiYakuinInfoRow is called, so a row that is built but never added is
            ''' not part of the table. The cast succeeds only if the base table creates rows of this
            ''' typed class.
            ''' </summary>
            Public Function NewM_CmmKomonsakiYakuinInfoRow() As M_CmmKomonsakiYakuinInfoRow
                Return CType(Me.NewRow(), M_CmmKomonsakiYakuinInfoRow)
            End Function

            ''' <summary>
            ''' DataRowCollection.Add puts the row into the table in the Added state. It throws
            ''' ArgumentException if the row already belongs to this table or to another one.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiYakuinInfoRow(ByVal row As M_CmmKomonsakiYakuinInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKomonsakiYakuinInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is Friend, so code outside this assembly cannot create rows directly
            ''' and gets them from NewM_CmmKomonsakiYakuinInfoRow, which supplies the
            ''' DataRowBuilder.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' The String getters pass the raw cell to NStr. The setters write the value straight
            ''' into the cell by column name.
            ''' </summary>
            Public Property JimushoID() As String
                Get
                    Return NStr(Me("JimushoID"))
                End Get
                Set(ByVal value As String)
                    Me("JimushoID") = value
                End Set
            End Property

            ''' <summary>
            ''' The Integer getter goes through NInt, not a direct cast.
            ''' </summary>
            Public Property NaibuID() As Integer
                Get
                    Return NInt(Me("NaibuID"))
                End Get
                Set(ByVal value As Integer)
                    Me("NaibuID") = value
                End Set
            End Property

            Public Property YakuinID() As String
                Get
                    Return NStr(Me("YakuinID"))
                End Get
                Set(ByVal value As String)
                    Me("YakuinID") = value
                End Set
            End Property

            Public Property YakuinName() As String
                Get
                    Return NStr(Me("YakuinName"))
                End Get
                Set(ByVal value As String)
                    Me("YakuinName") = value
                End Set
            End Property

            Public Property PostName() As String
                Get
                    Return NStr(Me("PostName"))
                End Get
                Set(ByVal value As String)
                    Me("PostName") = value
                End Set
            End Property

            Public Property Ninki() As String
                Get
                    Return NStr(Me("Ninki"))
                End Get
                Set(ByVal value As String)
                    Me("Ninki") = value
                End Set
            End Property

            ''' <summary>
            ''' Casts with CType and no null check, so a row whose ShuninDate is still DBNull throws
            ''' InvalidCastException here; callers must test IsNull("ShuninDate") first. For
            ''' example, a new row with only JimushoID, NaibuID and YakuinName set reads YakuinName
            ''' but throws on ShuninDate.
            ''' </summary>
            Public Property ShuninDate() As Date
                Get
                    Return CType(Me("ShuninDate"), Date)
                End Get
                Set(ByVal value As Date)
                    ' The parameter is a non-nullable Date, so this setter always stores a date.
                    ' Clearing the column back to DBNull needs the untyped indexer with
                    ' DBNull.Value.
                    Me("ShuninDate") = value
                End Set
            End Property

            ''' <summary>
            ''' Same DBNull precondition as ShuninDate: test IsNull("NinkiManryoDate") before
            ''' reading.
            ''' </summary>
            Public Property NinkiManryoDate() As Date
                Get
                    Return CType(Me("NinkiManryoDate"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("NinkiManryoDate") = value
                End Set
            End Property

            ''' <summary>
            ''' The Decimal getters go through NDec, unlike the Date getters, which cast directly.
            ''' </summary>
            Public Property MochiKabusu() As Decimal
                Get
                    Return NDec(Me("MochiKabusu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("MochiKabusu") = value
                End Set
            End Property

            Public Property Haitokin() As Decimal
                Get
                    Return NDec(Me("Haitokin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Haitokin") = value
                End Set
            End Property

            Public Property YakuinHoshu() As Decimal
                Get
                    Return NDec(Me("YakuinHoshu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YakuinHoshu") = value
                End Set
            End Property

            Public Property YakuinShoyo() As Decimal
                Get
                    Return NDec(Me("YakuinShoyo"))
                End Get
                Set(ByVal value As Decimal)
                    Me("YakuinShoyo") = value
                End Set
            End Property

            Public Property TantoGyomu() As String
                Get
                    Return NStr(Me("TantoGyomu"))
                End Get
                Set(ByVal value As String)
                    Me("TantoGyomu") = value
                End Set
            End Property

            Public Property Kankei() As String
                Get
                    Return NStr(Me("Kankei"))
                End Get
                Set(ByVal value As String)
                    Me("Kankei") = value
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

            ''' <summary>
            ''' Birthday is also cast directly, so DBNull in this cell throws InvalidCastException.
            ''' </summary>
            Public Property Birthday() As Date
                Get
                    Return CType(Me("Birthday"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("Birthday") = value
                End Set
            End Property

            ''' <summary>
            ''' A direct cast to Byte(), so a row that has never had RowVersion assigned throws
            ''' InvalidCastException here rather than returning an empty array.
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
            ''' LastUpdateTime follows the same DBNull cast rule as the other Date getters.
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
