Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_CmmKomonsakiJigyoshoInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class CmmKomonsakiJigyoshoInfoData
        Inherits Global.System.Data.DataSet

        ''' <summary>
        ''' Adds the set's only table at construction, so M_CmmKomonsakiJigyoshoInfo exists as soon
        ''' as the set does. The name passed to the base becomes DataSetName, which is also the root
        ''' element name when the set is written as XML.
        ''' </summary>
        Public Sub New()
            MyBase.New("CmmKomonsakiJigyoshoInfoData")
            Me.Tables.Add(New M_CmmKomonsakiJigyoshoInfoDataTable())
        End Sub

        ''' <summary>
        ''' Finds the table by the name its constructor gives it. If that table were removed, Tables
        ''' returns Nothing and CType passes the Nothing through, so callers get Nothing rather than
        ''' an exception.
        ''' </summary>
        Public ReadOnly Property M_CmmKomonsakiJigyoshoInfo() As M_CmmKomonsakiJigyoshoInfoDataTable
            Get
                Return CType(Me.Tables("M_CmmKomonsakiJigyoshoInfo"), M_CmmKomonsakiJigyoshoInfoDataTable)
            End Get
        End Property

        ''' <summary>
        ''' Every column keeps the ADO.NET defaults: AllowDBNull is true, DefaultValue is DBNull,
        ''' and there is no primary key or unique constraint. Required values and duplicate checks
        ''' are therefore left to the code that fills and saves the table.
        ''' </summary>
        <Serializable()>
        Public Class M_CmmKomonsakiJigyoshoInfoDataTable
            Inherits TypedDataTable(Of M_CmmKomonsakiJigyoshoInfoRow)

            Public Sub New()
                MyBase.New("M_CmmKomonsakiJigyoshoInfo")
                ' These name strings must match the ones the row properties use exactly, because
                ' both sides find columns by name. A mismatch shows up only at run time, as an
                ' ArgumentException from the row indexer.
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("JigyoshoCode", GetType(String))
                Me.Columns.Add("JigyoshoName", GetType(String))
                Me.Columns.Add("Todofuken", GetType(String))
                Me.Columns.Add("ShikuchosonCode", GetType(String))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("JigyoNaiyo", GetType(String))
                Me.Columns.Add("SekininshaName", GetType(String))
                Me.Columns.Add("Kankei", GetType(String))
                Me.Columns.Add("TodofukenZeiJimushoCode", GetType(String))
                Me.Columns.Add("TodofukenZeiJimushoName", GetType(String))
                Me.Columns.Add("ShikuchosonYakubaCode", GetType(String))
                Me.Columns.Add("ShikuchosonYakubaname", GetType(String))
                Me.Columns.Add("Address1", GetType(String))
                Me.Columns.Add("Address2", GetType(String))
                ' RowVersion holds raw bytes and LastUpdateTime holds a Date. A new row starts
                ' with both as DBNull, and their getters cast without checking for null.
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
            End Sub

            ''' <summary>
            ''' The new row has this table's schema but is detached: it is not in Rows until it is
            ''' passed to AddM_CmmKomonsakiJigyoshoInfoRow. The cast works only if NewRow creates
            ''' this row type, which is left to the TypedDataTable base.
            ''' </summary>
            Public Function NewM_CmmKomonsakiJigyoshoInfoRow() As M_CmmKomonsakiJigyoshoInfoRow
                Return CType(Me.NewRow(), M_CmmKomonsakiJigyoshoInfoRow)
            End Function

            ''' <summary>
            ''' Rows.Add throws if the row already belongs to this table or to another one. A row
            ''' added here gets RowState Added, and every column not yet set still holds DBNull.
            ''' </summary>
            Public Sub AddM_CmmKomonsakiJigyoshoInfoRow(ByVal row As M_CmmKomonsakiJigyoshoInfoRow)
                Me.Rows.Add(row)
            End Sub

        End Class

        Public Class M_CmmKomonsakiJigyoshoInfoRow
            Inherits Global.System.Data.DataRow

            ''' <summary>
            ''' The constructor is Friend and takes a DataRowBuilder, so code outside the assembly
            ''' cannot create rows directly. It must go through NewM_CmmKomonsakiJigyoshoInfoRow.
            ''' </summary>
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

            ''' <summary>
            ''' Each typed getter below passes the raw column value through NStr or NInt before
            ''' returning it. Each setter writes straight to the column, and the row converts the
            ''' value to the column's type.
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

            Public Property JigyoshoCode() As String
                Get
                    Return NStr(Me("JigyoshoCode"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoshoCode") = value
                End Set
            End Property

            Public Property JigyoshoName() As String
                Get
                    Return NStr(Me("JigyoshoName"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoshoName") = value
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

            Public Property ShikuchosonCode() As String
                Get
                    Return NStr(Me("ShikuchosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonCode") = value
                End Set
            End Property

            ''' <summary>
            ''' Tests the column for DBNull directly, so callers can tell a missing ShikuchosonCode
            ''' apart from whatever the string getter returns for it.
            ''' </summary>
            Public Function IsShikuchosonCodeNull() As Boolean
                Return Me.IsNull("ShikuchosonCode")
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
            ''' Untyped twin of Tel. It returns the stored object as it is, DBNull.Value included,
            ''' and its setter accepts any object, for callers that need to read or write
            ''' DBNull.Value itself.
            ''' </summary>
            Public Property NTel() As Object
                Get
                    Return Me("Tel")
                End Get
                Set(ByVal value As Object)
                    Me("Tel") = value
                End Set
            End Property

            Public Property JigyoNaiyo() As String
                Get
                    Return NStr(Me("JigyoNaiyo"))
                End Get
                Set(ByVal value As String)
                    Me("JigyoNaiyo") = value
                End Set
            End Property

            Public Property SekininshaName() As String
                Get
                    Return NStr(Me("SekininshaName"))
                End Get
                Set(ByVal value As String)
                    Me("SekininshaName") = value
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

            Public Property TodofukenZeiJimushoCode() As String
                Get
                    Return NStr(Me("TodofukenZeiJimushoCode"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenZeiJimushoCode") = value
                End Set
            End Property

            Public Property TodofukenZeiJimushoName() As String
                Get
                    Return NStr(Me("TodofukenZeiJimushoName"))
                End Get
                Set(ByVal value As String)
                    Me("TodofukenZeiJimushoName") = value
                End Set
            End Property

            Public Property ShikuchosonYakubaCode() As String
                Get
                    Return NStr(Me("ShikuchosonYakubaCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonYakubaCode") = value
                End Set
            End Property

            Public Property ShikuchosonYakubaname() As String
                Get
                    Return NStr(Me("ShikuchosonYakubaname"))
                End Get
                Set(ByVal value As String)
                    Me("ShikuchosonYakubaname") = value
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

            Public Property Address2() As String
                Get
                    Return NStr(Me("Address2"))
                End Get
                Set(ByVal value As String)
                    Me("Address2") = value
                End Set
            End Property

            ''' <summary>
            ''' The cast has no null check, so reading this before RowVersion is set throws
            ''' InvalidCastException. That happens on a new row or when the source held null. Test
            ''' row.IsNull("RowVersion") first whenever the value may be missing.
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
            ''' Same rule as RowVersion: converting DBNull.Value to Date throws, so the column must
            ''' hold a value before this getter is called.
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
