' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x02Data

    Private tableM_HtsB06x02 As M_HtsB06x02DataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_HtsB06x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x02DataTable(ds.Tables("M_HtsB06x02")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsB06x02() As M_HtsB06x02DataTable
        Get
            Return Me.tableM_HtsB06x02
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB06x02Data = CType(MyBase.Clone,HtsB06x02Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB06x02 = CType(MyBase.Tables("M_HtsB06x02"),M_HtsB06x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x02) Is Nothing) Then
                Me.tableM_HtsB06x02.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB06x02Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x02 = New M_HtsB06x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x02)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB06x02DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x02"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property

        Public ReadOnly Property TokiKojoForeignHojinZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoForeignHojinZei
            End Get
        End Property

        Public ReadOnly Property TokiHojinzeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeigaku
            End Get
        End Property

        Public ReadOnly Property TokiHojinzeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiHojinzeigakuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingaku
            End Get
        End Property

        Public ReadOnly Property KessonKinTokiKojogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonKinTokiKojogaku
            End Get
        End Property

        Public ReadOnly Property SenpakuSonkinSannyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSenpakuSonkinSannyugaku
            End Get
        End Property

        Public ReadOnly Property SenpakuEkikinSannyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSenpakuEkikinSannyugaku
            End Get
        End Property

        Public ReadOnly Property UnionLossSonkinFusannyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionLossSonkinFusannyugaku
            End Get
        End Property

        Public ReadOnly Property UnionLossExcessSonkinSannyugakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnionLossExcessSonkinSannyugaku
            End Get
        End Property

        Public ReadOnly Property TokiShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShotoku
            End Get
        End Property

        Public ReadOnly Property KojoGendoCalcChoseiForeignJigyoshoShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendoCalcChoseiForeignJigyoshoShotoku
            End Get
        End Property

        Public ReadOnly Property KojoGendoCalcChoseiForeignGensenShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendoCalcChoseiForeignGensenShotoku
            End Get
        End Property

        Public ReadOnly Property KojoGendoCalcChoseiForeignShotokuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendoCalcChoseiForeignShotokuTotal
            End Get
        End Property

        Public ReadOnly Property KojoGendoCalcChoseiForeignHiKazeiShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendoCalcChoseiForeignHiKazeiShotoku
            End Get
        End Property

        Public ReadOnly Property KojoGendoCalcChoseiForeignHiKazeiShotokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendoCalcChoseiForeignHiKazeiShotokuKbn
            End Get
        End Property

        Public ReadOnly Property KojoGendoCalcChoseiForeignSashihikiShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendoCalcChoseiForeignSashihikiShotoku
            End Get
        End Property

        Public ReadOnly Property KojoGendoCalcShotokuGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendoCalcShotokuGendogaku
            End Get
        End Property

        Public ReadOnly Property KojoGendoCalcHikakuForeignShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendoCalcHikakuForeignShotoku
            End Get
        End Property

        Public ReadOnly Property HojinzeiKojoGendogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinzeiKojoGendogaku
            End Get
        End Property

        Public ReadOnly Property Ho69jyo1KoKojoKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHo69jyo1KoKojoKingaku
            End Get
        End Property

        Public ReadOnly Property Ho69jyo2KoKojoKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHo69jyo2KoKojoKingaku
            End Get
        End Property

        Public ReadOnly Property Ho69jyo3KoKojoKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHo69jyo3KoKojoKingaku
            End Get
        End Property

        Public ReadOnly Property HojinToshoShinkokuKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinToshoShinkokuKojoGaku
            End Get
        End Property

        Public ReadOnly Property TokiKojoKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoKingaku
            End Get
        End Property

        Public ReadOnly Property ForeignTokiRiekiForeignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignTokiRiekiForeign
            End Get
        End Property

        Public ReadOnly Property ForeignTokiRiekiHikazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignTokiRiekiHikazei
            End Get
        End Property

        Public ReadOnly Property KojoForeignHojinZeiForeignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoForeignHojinZeiForeign
            End Get
        End Property

        Public ReadOnly Property KojoForeignHojinZeiHikazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoForeignHojinZeiHikazei
            End Get
        End Property

        Public ReadOnly Property KousaihiSonkinFusannyuForeignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKousaihiSonkinFusannyuForeign
            End Get
        End Property

        Public ReadOnly Property KousaihiSonkinFusannyuHikazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKousaihiSonkinFusannyuHikazei
            End Get
        End Property

        Public ReadOnly Property KashidaoreModoshiireForeignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreModoshiireForeign
            End Get
        End Property

        Public ReadOnly Property KashidaoreModoshiireHikazeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreModoshiireHikazei
            End Get
        End Property

        Public ReadOnly Property KasanSubForeignShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanSubForeignShotoku
            End Get
        End Property

        Public ReadOnly Property KasanSubHikazeiShotokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasanSubHikazeiShotoku
            End Get
        End Property

        Public ReadOnly Property KashidaoreKuriireForeignColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreKuriireForeign
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB06x02Row
        Public Function IsTokiHojinzeigakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02.TokiHojinzeigakuColumn)
        End Function

        Public Sub SetTokiHojinzeigakuNull()
            Me(Me.tableM_HtsB06x02.TokiHojinzeigakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiHojinzeigakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02.TokiHojinzeigakuKbnColumn)
        End Function

        Public Sub SetTokiHojinzeigakuKbnNull()
            Me(Me.tableM_HtsB06x02.TokiHojinzeigakuKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShotokuKingakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02.ShotokuKingakuColumn)
        End Function

        Public Sub SetShotokuKingakuNull()
            Me(Me.tableM_HtsB06x02.ShotokuKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSenpakuSonkinSannyugakuNull()
            Me(Me.tableM_HtsB06x02.SenpakuSonkinSannyugakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSenpakuEkikinSannyugakuNull()
            Me(Me.tableM_HtsB06x02.SenpakuEkikinSannyugakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetUnionLossSonkinFusannyugakuNull()
            Me(Me.tableM_HtsB06x02.UnionLossSonkinFusannyugakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetUnionLossExcessSonkinSannyugakuNull()
            Me(Me.tableM_HtsB06x02.UnionLossExcessSonkinSannyugakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKojoGendoCalcChoseiForeignJigyoshoShotokuNull()
            Me(Me.tableM_HtsB06x02.KojoGendoCalcChoseiForeignJigyoshoShotokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinzeiKojoGendogakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02.HojinzeiKojoGendogakuColumn)
        End Function

        Public Sub SetHojinzeiKojoGendogakuNull()
            Me(Me.tableM_HtsB06x02.HojinzeiKojoGendogakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignTokiRiekiForeignNull()
            Me(Me.tableM_HtsB06x02.ForeignTokiRiekiForeignColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignTokiRiekiHikazeiNull()
            Me(Me.tableM_HtsB06x02.ForeignTokiRiekiHikazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKojoForeignHojinZeiForeignNull()
            Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiForeignColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKojoForeignHojinZeiHikazeiNull()
            Me(Me.tableM_HtsB06x02.KojoForeignHojinZeiHikazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKousaihiSonkinFusannyuForeignNull()
            Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuForeignColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKousaihiSonkinFusannyuHikazeiNull()
            Me(Me.tableM_HtsB06x02.KousaihiSonkinFusannyuHikazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKashidaoreModoshiireForeignNull()
            Me(Me.tableM_HtsB06x02.KashidaoreModoshiireForeignColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKashidaoreModoshiireHikazeiNull()
            Me(Me.tableM_HtsB06x02.KashidaoreModoshiireHikazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKashidaoreKuriireForeignNull()
            Me(Me.tableM_HtsB06x02.KashidaoreKuriireForeignColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKashidaoreKuriireHikazeiNull()
            Me(Me.tableM_HtsB06x02.KashidaoreKuriireHikazeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetForeignShotokuNull()
            Me(Me.tableM_HtsB06x02.ForeignShotokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHikazeiShotokuNull()
            Me(Me.tableM_HtsB06x02.HikazeiShotokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChihoChihoHojinZeiKbnNull()
            Me(Me.tableM_HtsB06x02.ChihoChihoHojinZeiKbnColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property ChihoChihoHojinzeiKojoGendogaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoChihoHojinzeiKojoGendogakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoChihoHojinzeiKojoGendogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChihoKojoGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoKojoGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoKojoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChihoToshoShinkokuKojoGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoToshoShinkokuKojoGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoToshoShinkokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChihoForeignZeiKojogaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x02.ChihoForeignZeiKojogakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02.ChihoForeignZeiKojogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB06x02.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsB06x02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x02.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x02.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x02.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB06x02.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsB06x02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x02.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x02.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
