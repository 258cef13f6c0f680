' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x04MeisaiData

    Private tableM_HtsB06x04Meisai As M_HtsB06x04MeisaiDataTable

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
            If (Not (ds.Tables("M_HtsB06x04Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x04MeisaiDataTable(ds.Tables("M_HtsB06x04Meisai")))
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
    Public ReadOnly Property M_HtsB06x04Meisai() As M_HtsB06x04MeisaiDataTable
        Get
            Return Me.tableM_HtsB06x04Meisai
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB06x04MeisaiData = CType(MyBase.Clone,HtsB06x04MeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB06x04Meisai = CType(MyBase.Tables("M_HtsB06x04Meisai"),M_HtsB06x04MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x04Meisai) Is Nothing) Then
                Me.tableM_HtsB06x04Meisai.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB06x04MeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x04Meisai = New M_HtsB06x04MeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x04Meisai)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB06x04MeisaiDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x04Meisai"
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

        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property

        Public ReadOnly Property CountryNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryName
            End Get
        End Property

        Public ReadOnly Property ShotokuShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuShurui
            End Get
        End Property

        Public ReadOnly Property ZeiShumokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeiShumoku
            End Get
        End Property

        Public ReadOnly Property NofuKakuteibiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuKakuteibi
            End Get
        End Property

        Public ReadOnly Property GensenShinkokuFukaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGensenShinkokuFukaKbn
            End Get
        End Property

        Public ReadOnly Property JigyoNendoCalcKikanFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoCalcKikanFrom
            End Get
        End Property

        Public ReadOnly Property JigyoNendoCalcKikanToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNendoCalcKikanTo
            End Get
        End Property

        Public ReadOnly Property YenExchangeRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYenExchangeRate
            End Get
        End Property

        Public ReadOnly Property NofuForeignKazeiHyojunCurrencyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuForeignKazeiHyojunCurrencyName
            End Get
        End Property

        Public ReadOnly Property NofuForeignKazeiHyojunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuForeignKazeiHyojun
            End Get
        End Property

        Public ReadOnly Property NofuForeignZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuForeignZeiritsu
            End Get
        End Property

        Public ReadOnly Property NofuForeignZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuForeignZeigaku
            End Get
        End Property

        Public ReadOnly Property NofuForeignZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuForeignZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property NofuForeignZeigakuKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuForeignZeigakuKojo
            End Get
        End Property

        Public ReadOnly Property NofuForeignNofuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNofuForeignNofuZeigaku
            End Get
        End Property

        Public ReadOnly Property MinashiForeigKisoJoyakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiForeigKisoJoyaku
            End Get
        End Property

        Public ReadOnly Property MinashiForeignKaziHyojunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiForeignKaziHyojun
            End Get
        End Property

        Public ReadOnly Property MinashiForeignZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiForeignZeiritsu
            End Get
        End Property

        Public ReadOnly Property MinashiForeignZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiForeignZeigaku
            End Get
        End Property

        Public ReadOnly Property MinashiForeignZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiForeignZeigakuKbn
            End Get
        End Property

        Public ReadOnly Property MinashiForeignZeigakuKojoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiForeignZeigakuKojo
            End Get
        End Property

        Public ReadOnly Property MinashiForeignNofuZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiForeignNofuZeigaku
            End Get
        End Property

        Public ReadOnly Property MinashiForeignHojinZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinashiForeignHojinZeigaku
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignHojinZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignHojinZeigaku
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignKojoHojinzeiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignKojoHojinzeiGaku
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignKojoHojinzeiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignKojoHojinzeiGakuKbn
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignNofuUp
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignNofuUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignNofuUpKbn
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignNofuDown
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignMinashiUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignMinashiUp
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignMinashiUpKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignMinashiUpKbn
            End Get
        End Property

        Public ReadOnly Property KojoTaishoForeignMinashiDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoForeignMinashiDown
            End Get
        End Property

        Public ReadOnly Property ForeignIdoNofuZogenKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoNofuZogenKingaku
            End Get
        End Property

        Public ReadOnly Property ForeignIdoNofuZogenKingakuCalc1UpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForeignIdoNofuZogenKingakuCalc1Up
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB06x04MeisaiRow
        Public Property ForeignIdoMinashiZogenKingakuCalc2Down() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2DownColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2DownColumn.ColumnName) = value
            End Set
        End Property

        Public Property NForeignIdoMinashiZogenKingakuCalc2Down() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2DownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ForeignIdoMinashiZogenKingakuCalc2DownColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB06x04Meisai.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsB06x04Meisai' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x04Meisai.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x04Meisai.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x04Meisai.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x04Meisai.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x04Meisai.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB06x04Meisai.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsB06x04Meisai' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x04Meisai.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x04Meisai.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
