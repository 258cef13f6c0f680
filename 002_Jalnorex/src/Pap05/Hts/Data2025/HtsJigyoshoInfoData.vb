Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

    ''' <summary>
    ''' Typed DataSet of M_HtsJigyoshoInfo, with the columns its callers and its Dac read and write.
    ''' </summary>
    <Serializable()>
    Partial Public Class HtsJigyoshoInfoData
        Inherits Global.System.Data.DataSet

        Public Sub New()
            MyBase.New("HtsJigyoshoInfoData")
            Me.Tables.Add(New M_HtsJigyoshoInfoDataTable())
        End Sub

        Public ReadOnly Property M_HtsJigyoshoInfo() As M_HtsJigyoshoInfoDataTable
            Get
                Return CType(Me.Tables("M_HtsJigyoshoInfo"), M_HtsJigyoshoInfoDataTable)
            End Get
        End Property

        <Serializable()>
        Public Class M_HtsJigyoshoInfoDataTable
            Inherits TypedDataTable(Of M_HtsJigyoshoInfoRow)

            Public Sub New()
                MyBase.New("M_HtsJigyoshoInfo")
                Me.Columns.Add("LastUpdateUserID", GetType(String))
                Me.Columns.Add("LastUpdateTime", GetType(Date))
                Me.Columns.Add("Shurui", GetType(String))
                Me.Columns.Add("Todoufuken", GetType(String))
                Me.Columns.Add("Shichoson", GetType(String))
                Me.Columns.Add("ShichosonCode", GetType(String))
                Me.Columns.Add("JigyoshoNumber", GetType(Integer))
                Me.Columns.Add("JigyoshoName", GetType(String))
                Me.Columns.Add("Juminzei", GetType(Decimal))
                Me.Columns.Add("Jugyoshasu", GetType(Decimal))
                Me.Columns.Add("Tel", GetType(String))
                Me.Columns.Add("Tsukisu", GetType(Integer))
                Me.Columns.Add("JigyoshosuKbn", GetType(Boolean))
                Me.Columns.Add("Jigyoshosu", GetType(Decimal))
                Me.Columns.Add("Jugyoshasu2", GetType(String))
                Me.Columns.Add("Jigyozei", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku400UnderUp", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku400UnderDown", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku400UnderTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800UnderUp", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800UnderDown", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800UnderTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800OverUp", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800OverDown", GetType(Decimal))
                Me.Columns.Add("JigyoShotoku800OverTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShotokuUp", GetType(Decimal))
                Me.Columns.Add("JigyoShotokuDown", GetType(Decimal))
                Me.Columns.Add("JigyoShotokuTotal", GetType(Decimal))
                Me.Columns.Add("JigyoFukakachiUp", GetType(Decimal))
                Me.Columns.Add("JigyoFukakachiDown", GetType(Decimal))
                Me.Columns.Add("JigyoFukakachiTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShihonkinUp", GetType(Decimal))
                Me.Columns.Add("JigyoShihonkinDown", GetType(Decimal))
                Me.Columns.Add("JigyoShihonkinTotal", GetType(Decimal))
                Me.Columns.Add("JigyoShunyuUp", GetType(Decimal))
                Me.Columns.Add("JigyoShunyuDown", GetType(Decimal))
                Me.Columns.Add("JigyoShunyuTotal", GetType(Decimal))
                Me.Columns.Add("DofukenBunkatsuKijunNin", GetType(Decimal))
                Me.Columns.Add("DofukenBunkatsuStandard", GetType(Decimal))
                Me.Columns.Add("JimushoID", GetType(String))
                Me.Columns.Add("NaibuID", GetType(Integer))
                Me.Columns.Add("Address", GetType(String))
                Me.Columns.Add("MatsujitsuKbn", GetType(Boolean))
                Me.Columns.Add("ShuJigyoshoKbn", GetType(Boolean))
                Me.Columns.Add("JigyozeiKbn", GetType(Boolean))
                Me.Columns.Add("JuminzeiKbn", GetType(Boolean))
                Me.Columns.Add("JigyoBunkatsuKijunTotalUp", GetType(Decimal))
                Me.Columns.Add("JigyoBunkatsuKijunTotalDown", GetType(Decimal))
                Me.Columns.Add("JigyoBunkatsuKijunTotal", GetType(Decimal))
                Me.Columns.Add("RowVersion", GetType(Byte()))
                Me.SetPrimaryKey("JimushoID", "NaibuID", "JigyoshoNumber")
            End Sub

            Public Function NewM_HtsJigyoshoInfoRow() As M_HtsJigyoshoInfoRow
                Return CType(Me.NewRow(), M_HtsJigyoshoInfoRow)
            End Function

            Public Sub AddM_HtsJigyoshoInfoRow(ByVal row As M_HtsJigyoshoInfoRow)
                Me.Rows.Add(row)
            End Sub

            Public Function FindByJimushoIDNaibuIDJigyoshoNumber(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal JigyoshoNumber As Integer) As M_HtsJigyoshoInfoRow
                Return Me.FindRow(JimushoID, NaibuID, JigyoshoNumber)
            End Function

        End Class

        Public Class M_HtsJigyoshoInfoRow
            Inherits Global.System.Data.DataRow

            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
            End Sub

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
                    Return CType(Me("LastUpdateTime"), Date)
                End Get
                Set(ByVal value As Date)
                    Me("LastUpdateTime") = value
                End Set
            End Property

            Public Property Shurui() As String
                Get
                    Return NStr(Me("Shurui"))
                End Get
                Set(ByVal value As String)
                    Me("Shurui") = value
                End Set
            End Property

            Public Function IsShuruiNull() As Boolean
                Return Me.IsNull("Shurui")
            End Function

            Public Sub SetShuruiNull()
                Me("Shurui") = Global.System.Convert.DBNull
            End Sub

            Public Property Todoufuken() As String
                Get
                    Return NStr(Me("Todoufuken"))
                End Get
                Set(ByVal value As String)
                    Me("Todoufuken") = value
                End Set
            End Property

            Public Function IsTodoufukenNull() As Boolean
                Return Me.IsNull("Todoufuken")
            End Function

            Public Sub SetTodoufukenNull()
                Me("Todoufuken") = Global.System.Convert.DBNull
            End Sub

            Public Property Shichoson() As String
                Get
                    Return NStr(Me("Shichoson"))
                End Get
                Set(ByVal value As String)
                    Me("Shichoson") = value
                End Set
            End Property

            Public Function IsShichosonNull() As Boolean
                Return Me.IsNull("Shichoson")
            End Function

            Public Sub SetShichosonNull()
                Me("Shichoson") = Global.System.Convert.DBNull
            End Sub

            Public Property ShichosonCode() As String
                Get
                    Return NStr(Me("ShichosonCode"))
                End Get
                Set(ByVal value As String)
                    Me("ShichosonCode") = value
                End Set
            End Property

            Public Property NShichosonCode() As Object
                Get
                    Return Me("ShichosonCode")
                End Get
                Set(ByVal value As Object)
                    Me("ShichosonCode") = value
                End Set
            End Property

            Public Function IsShichosonCodeNull() As Boolean
                Return Me.IsNull("ShichosonCode")
            End Function

            Public Sub SetShichosonCodeNull()
                Me("ShichosonCode") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoshoNumber() As Integer
                Get
                    Return NInt(Me("JigyoshoNumber"))
                End Get
                Set(ByVal value As Integer)
                    Me("JigyoshoNumber") = value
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

            Public Function IsJigyoshoNameNull() As Boolean
                Return Me.IsNull("JigyoshoName")
            End Function

            Public Sub SetJigyoshoNameNull()
                Me("JigyoshoName") = Global.System.Convert.DBNull
            End Sub

            Public Property Juminzei() As Decimal
                Get
                    Return NDec(Me("Juminzei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Juminzei") = value
                End Set
            End Property

            Public Property NJuminzei() As Object
                Get
                    Return Me("Juminzei")
                End Get
                Set(ByVal value As Object)
                    Me("Juminzei") = value
                End Set
            End Property

            Public Function IsJuminzeiNull() As Boolean
                Return Me.IsNull("Juminzei")
            End Function

            Public Sub SetJuminzeiNull()
                Me("Juminzei") = Global.System.Convert.DBNull
            End Sub

            Public Property Jugyoshasu() As Decimal
                Get
                    Return NDec(Me("Jugyoshasu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jugyoshasu") = value
                End Set
            End Property

            Public Function IsJugyoshasuNull() As Boolean
                Return Me.IsNull("Jugyoshasu")
            End Function

            Public Sub SetJugyoshasuNull()
                Me("Jugyoshasu") = Global.System.Convert.DBNull
            End Sub

            Public Property Tel() As String
                Get
                    Return NStr(Me("Tel"))
                End Get
                Set(ByVal value As String)
                    Me("Tel") = value
                End Set
            End Property

            Public Property NTel() As Object
                Get
                    Return Me("Tel")
                End Get
                Set(ByVal value As Object)
                    Me("Tel") = value
                End Set
            End Property

            Public Property Tsukisu() As Integer
                Get
                    Return NInt(Me("Tsukisu"))
                End Get
                Set(ByVal value As Integer)
                    Me("Tsukisu") = value
                End Set
            End Property

            Public Function IsTsukisuNull() As Boolean
                Return Me.IsNull("Tsukisu")
            End Function

            Public Sub SetTsukisuNull()
                Me("Tsukisu") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoshosuKbn() As Boolean
                Get
                    Return NBool(Me("JigyoshosuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyoshosuKbn") = value
                End Set
            End Property

            Public Sub SetJigyoshosuKbnNull()
                Me("JigyoshosuKbn") = Global.System.Convert.DBNull
            End Sub

            Public Property Jigyoshosu() As Decimal
                Get
                    Return NDec(Me("Jigyoshosu"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jigyoshosu") = value
                End Set
            End Property

            Public Property NJigyoshosu() As Object
                Get
                    Return Me("Jigyoshosu")
                End Get
                Set(ByVal value As Object)
                    Me("Jigyoshosu") = value
                End Set
            End Property

            Public Function IsJigyoshosuNull() As Boolean
                Return Me.IsNull("Jigyoshosu")
            End Function

            Public Sub SetJigyoshosuNull()
                Me("Jigyoshosu") = Global.System.Convert.DBNull
            End Sub

            Public Property Jugyoshasu2() As String
                Get
                    Return NStr(Me("Jugyoshasu2"))
                End Get
                Set(ByVal value As String)
                    Me("Jugyoshasu2") = value
                End Set
            End Property

            Public Sub SetJugyoshasu2Null()
                Me("Jugyoshasu2") = Global.System.Convert.DBNull
            End Sub

            Public Property Jigyozei() As Decimal
                Get
                    Return NDec(Me("Jigyozei"))
                End Get
                Set(ByVal value As Decimal)
                    Me("Jigyozei") = value
                End Set
            End Property

            Public Property NJigyozei() As Object
                Get
                    Return Me("Jigyozei")
                End Get
                Set(ByVal value As Object)
                    Me("Jigyozei") = value
                End Set
            End Property

            Public Function IsJigyozeiNull() As Boolean
                Return Me.IsNull("Jigyozei")
            End Function

            Public Sub SetJigyozeiNull()
                Me("Jigyozei") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoShotoku400UnderUp() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku400UnderUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku400UnderUp") = value
                End Set
            End Property

            Public Property JigyoShotoku400UnderDown() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku400UnderDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku400UnderDown") = value
                End Set
            End Property

            Public Property JigyoShotoku400UnderTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku400UnderTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku400UnderTotal") = value
                End Set
            End Property

            Public Property JigyoShotoku800UnderUp() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800UnderUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800UnderUp") = value
                End Set
            End Property

            Public Property JigyoShotoku800UnderDown() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800UnderDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800UnderDown") = value
                End Set
            End Property

            Public Property JigyoShotoku800UnderTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800UnderTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800UnderTotal") = value
                End Set
            End Property

            Public Property JigyoShotoku800OverUp() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800OverUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800OverUp") = value
                End Set
            End Property

            Public Property JigyoShotoku800OverDown() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800OverDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800OverDown") = value
                End Set
            End Property

            Public Property JigyoShotoku800OverTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShotoku800OverTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotoku800OverTotal") = value
                End Set
            End Property

            Public Property JigyoShotokuUp() As Decimal
                Get
                    Return NDec(Me("JigyoShotokuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotokuUp") = value
                End Set
            End Property

            Public Property JigyoShotokuDown() As Decimal
                Get
                    Return NDec(Me("JigyoShotokuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotokuDown") = value
                End Set
            End Property

            Public Property JigyoShotokuTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShotokuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShotokuTotal") = value
                End Set
            End Property

            Public Property JigyoFukakachiUp() As Decimal
                Get
                    Return NDec(Me("JigyoFukakachiUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoFukakachiUp") = value
                End Set
            End Property

            Public Property JigyoFukakachiDown() As Decimal
                Get
                    Return NDec(Me("JigyoFukakachiDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoFukakachiDown") = value
                End Set
            End Property

            Public Property JigyoFukakachiTotal() As Decimal
                Get
                    Return NDec(Me("JigyoFukakachiTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoFukakachiTotal") = value
                End Set
            End Property

            Public Property JigyoShihonkinUp() As Decimal
                Get
                    Return NDec(Me("JigyoShihonkinUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShihonkinUp") = value
                End Set
            End Property

            Public Property JigyoShihonkinDown() As Decimal
                Get
                    Return NDec(Me("JigyoShihonkinDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShihonkinDown") = value
                End Set
            End Property

            Public Property JigyoShihonkinTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShihonkinTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShihonkinTotal") = value
                End Set
            End Property

            Public Property JigyoShunyuUp() As Decimal
                Get
                    Return NDec(Me("JigyoShunyuUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShunyuUp") = value
                End Set
            End Property

            Public Property JigyoShunyuDown() As Decimal
                Get
                    Return NDec(Me("JigyoShunyuDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShunyuDown") = value
                End Set
            End Property

            Public Property JigyoShunyuTotal() As Decimal
                Get
                    Return NDec(Me("JigyoShunyuTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoShunyuTotal") = value
                End Set
            End Property

            Public Property DofukenBunkatsuKijunNin() As Decimal
                Get
                    Return NDec(Me("DofukenBunkatsuKijunNin"))
                End Get
                Set(ByVal value As Decimal)
                    Me("DofukenBunkatsuKijunNin") = value
                End Set
            End Property

            Public Property DofukenBunkatsuStandard() As Decimal
                Get
                    Return NDec(Me("DofukenBunkatsuStandard"))
                End Get
                Set(ByVal value As Decimal)
                    Me("DofukenBunkatsuStandard") = value
                End Set
            End Property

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

            Public Property Address() As String
                Get
                    Return NStr(Me("Address"))
                End Get
                Set(ByVal value As String)
                    Me("Address") = value
                End Set
            End Property

            Public Function IsAddressNull() As Boolean
                Return Me.IsNull("Address")
            End Function

            Public Sub SetAddressNull()
                Me("Address") = Global.System.Convert.DBNull
            End Sub

            Public Property MatsujitsuKbn() As Boolean
                Get
                    Return NBool(Me("MatsujitsuKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("MatsujitsuKbn") = value
                End Set
            End Property

            Public Function IsMatsujitsuKbnNull() As Boolean
                Return Me.IsNull("MatsujitsuKbn")
            End Function

            Public Sub SetMatsujitsuKbnNull()
                Me("MatsujitsuKbn") = Global.System.Convert.DBNull
            End Sub

            Public Property ShuJigyoshoKbn() As Boolean
                Get
                    Return NBool(Me("ShuJigyoshoKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("ShuJigyoshoKbn") = value
                End Set
            End Property

            Public Function IsShuJigyoshoKbnNull() As Boolean
                Return Me.IsNull("ShuJigyoshoKbn")
            End Function

            Public Property JigyozeiKbn() As Boolean
                Get
                    Return NBool(Me("JigyozeiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JigyozeiKbn") = value
                End Set
            End Property

            Public Sub SetJigyozeiKbnNull()
                Me("JigyozeiKbn") = Global.System.Convert.DBNull
            End Sub

            Public Property JuminzeiKbn() As Boolean
                Get
                    Return NBool(Me("JuminzeiKbn"))
                End Get
                Set(ByVal value As Boolean)
                    Me("JuminzeiKbn") = value
                End Set
            End Property

            Public Sub SetJuminzeiKbnNull()
                Me("JuminzeiKbn") = Global.System.Convert.DBNull
            End Sub

            Public Property JigyoBunkatsuKijunTotalUp() As Decimal
                Get
                    Return NDec(Me("JigyoBunkatsuKijunTotalUp"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoBunkatsuKijunTotalUp") = value
                End Set
            End Property

            Public Property JigyoBunkatsuKijunTotalDown() As Decimal
                Get
                    Return NDec(Me("JigyoBunkatsuKijunTotalDown"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoBunkatsuKijunTotalDown") = value
                End Set
            End Property

            Public Property JigyoBunkatsuKijunTotal() As Decimal
                Get
                    Return NDec(Me("JigyoBunkatsuKijunTotal"))
                End Get
                Set(ByVal value As Decimal)
                    Me("JigyoBunkatsuKijunTotal") = value
                End Set
            End Property

            Public Property RowVersion() As Byte()
                Get
                    Return CType(Me("RowVersion"), Byte())
                End Get
                Set(ByVal value As Byte())
                    Me("RowVersion") = value
                End Set
            End Property

        End Class

    End Class

End Namespace
