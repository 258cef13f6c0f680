' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x07Data

    Private tableM_HtsB06x07 As M_HtsB06x07DataTable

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
            If (Not (ds.Tables("M_HtsB06x07")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x07DataTable(ds.Tables("M_HtsB06x07")))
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
    Public ReadOnly Property M_HtsB06x07() As M_HtsB06x07DataTable
        Get
            Return Me.tableM_HtsB06x07
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB06x07Data = CType(MyBase.Clone,HtsB06x07Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB06x07 = CType(MyBase.Tables("M_HtsB06x07"),M_HtsB06x07DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x07) Is Nothing) Then
                Me.tableM_HtsB06x07.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB06x07Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x07 = New M_HtsB06x07DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x07)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB06x07DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x07"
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

        Public ReadOnly Property KeizokuKoyoKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoHikakuKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoHikakuKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property KimatsuShihonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuShihonkinGaku
            End Get
        End Property

        Public ReadOnly Property KimatsujugyoinSuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsujugyoinSu
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoZokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoZokaRate
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoZokaRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoZokaRateKbn
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoTekiyoYoken2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoTekiyoYoken2
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoTekiyoYoken3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoTekiyoYoken3
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoSpecialKojoHantei1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoSpecialKojoHantei1
            End Get
        End Property

        Public ReadOnly Property TokiShokyakuSogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuSogaku
            End Get
        End Property

        Public ReadOnly Property TokiShokyakuSogakuSotogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShokyakuSogakuSotogaku
            End Get
        End Property

        Public ReadOnly Property TokuteizeigakuKojoKiteiTekiyoHanteiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokuteizeigakuKojoKiteiTekiyoHantei
            End Get
        End Property

        Public ReadOnly Property KokunaisetsubiTekiyoYokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKokunaisetsubiTekiyoYoken
            End Get
        End Property

        Public ReadOnly Property SangyoKyosoSpecialKojoHantei2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSangyoKyosoSpecialKojoHantei2
            End Get
        End Property

        Public ReadOnly Property KijunShotokuKingakuBunshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijunShotokuKingakuBunshi
            End Get
        End Property

        Public ReadOnly Property KijunShotokuKingakuBunshiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijunShotokuKingakuBunshiKbn
            End Get
        End Property

        Public ReadOnly Property KijunShotokuKingakuBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijunShotokuKingakuBunbo
            End Get
        End Property

        Public ReadOnly Property KijunShotokuKingakuBunboKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijunShotokuKingakuBunboKbn
            End Get
        End Property

        Public ReadOnly Property KijunShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijunShotokuKingaku
            End Get
        End Property

        Public ReadOnly Property KijunShotokuKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKijunShotokuKingakuKbn
            End Get
        End Property

        Public ReadOnly Property ZenJigyonendoKijunShotokuKingakuKeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyonendoKijunShotokuKingakuKei
            End Get
        End Property

        Public ReadOnly Property ShotokuKingakuTekiyoYokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKingakuTekiyoYoken
            End Get
        End Property

        Public ReadOnly Property TekiyoKoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKoyoshaKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoKyuyoTashaShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKyuyoTashaShiharaiGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoKoyoAnteiJoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKoyoAnteiJoseiGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoSashihikiGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoJigyoNendoFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoJigyoNendoFrom
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoJigyoNendoToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoJigyoNendoTo
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKoyoshaKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoKyuyoTashaShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKyuyoTashaShiharaiGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoKoyoAnteiJoseiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoKoyoAnteiJoseiGaku
            End Get
        End Property

        Public ReadOnly Property ZenJigyoNendoSashihikiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenJigyoNendoSashihikiGaku
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB06x07Row
        Public Function IsKimatsuShihonkinGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.KimatsuShihonkinGakuColumn)
        End Function

        Public Sub SetKimatsuShihonkinGakuNull()
            Me(Me.tableM_HtsB06x07.KimatsuShihonkinGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKimatsujugyoinSuNull()
            Me(Me.tableM_HtsB06x07.KimatsujugyoinSuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKeizokuKoyoZokaRateNull()
            Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKijunShotokuKingakuNull()
            Me(Me.tableM_HtsB06x07.KijunShotokuKingakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTekiyoKoyoshaKyuyoShikyuGakuNull()
            Me(Me.tableM_HtsB06x07.TekiyoKoyoshaKyuyoShikyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTekiyoKyuyoTashaShiharaiGakuNull()
            Me(Me.tableM_HtsB06x07.TekiyoKyuyoTashaShiharaiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTekiyoKoyoAnteiJoseiGakuNull()
            Me(Me.tableM_HtsB06x07.TekiyoKoyoAnteiJoseiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenJigyoNendoJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoFromColumn)
        End Function

        Public Function IsZenJigyoNendoJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.ZenJigyoNendoJigyoNendoToColumn)
        End Function

        Public Sub SetZenJigyoNendoKoyoshaKyuyoShikyuGakuNull()
            Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZenJigyoNendoKyuyoTashaShiharaiGakuNull()
            Me(Me.tableM_HtsB06x07.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZenJigyoNendoKoyoAnteiJoseiGakuNull()
            Me(Me.tableM_HtsB06x07.ZenJigyoNendoKoyoAnteiJoseiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokuteiKikanJigyoNendoFromNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoFromColumn)
        End Function

        Public Sub SetTokuteiKikanJigyoNendoFromNull()
            Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoFromColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokuteiKikanJigyoNendoToNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoToColumn)
        End Function

        Public Sub SetTokuteiKikanJigyoNendoToNull()
            Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoToColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKoyoshaKyuyoShikyuGakuNull()
            Me(Me.tableM_HtsB06x07.TokuteiKoyoshaKyuyoShikyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKyuyoTashaShiharaiGakuNull()
            Me(Me.tableM_HtsB06x07.TokuteiKyuyoTashaShiharaiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokuteiKoyoAnteiJoseiGakuNull()
            Me(Me.tableM_HtsB06x07.TokuteiKoyoAnteiJoseiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokuteiKikanJigyoNendoTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoTsukisuColumn)
        End Function

        Public Sub SetTokuteiKikanJigyoNendoTsukisuNull()
            Me(Me.tableM_HtsB06x07.TokuteiKikanJigyoNendoTsukisuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonEkiGenkaShokyakuhiNull()
            Me(Me.tableM_HtsB06x07.SonEkiGenkaShokyakuhiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokubetsuShokyakuJumbikinTsumitateGakuNull()
            Me(Me.tableM_HtsB06x07.TokubetsuShokyakuJumbikinTsumitateGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB06x07.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsB06x07' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x07.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x07.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x07.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x07.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB06x07.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsB06x07' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x07.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x07.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
