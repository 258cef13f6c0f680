' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x24Data

    Private tableM_HtsB06x24 As M_HtsB06x24DataTable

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
            If (Not (ds.Tables("M_HtsB06x24")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x24DataTable(ds.Tables("M_HtsB06x24")))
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
    Public ReadOnly Property M_HtsB06x24() As M_HtsB06x24DataTable
        Get
            Return Me.tableM_HtsB06x24
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB06x24Data = CType(MyBase.Clone,HtsB06x24Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB06x24 = CType(MyBase.Tables("M_HtsB06x24"),M_HtsB06x24DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x24) Is Nothing) Then
                Me.tableM_HtsB06x24.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB06x24Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x24 = New M_HtsB06x24DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x24)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB06x24DataTable
        Private columnJimushoID As Global.System.Data.DataColumn

        Private columnNaibuID As Global.System.Data.DataColumn

        Private columnKimatsuShihonkinGaku As Global.System.Data.DataColumn

        Private columnMultiStakeHolderKbn As Global.System.Data.DataColumn

        Private columnTekiyoKahiKbn As Global.System.Data.DataColumn

        Private columnKoyoshaKyuyoGaku As Global.System.Data.DataColumn

        Private columnHikakuKoyoShaKyuyoGaku As Global.System.Data.DataColumn

        Private columnShikyuZokaKoyoshaKyuyoZokaGaku As Global.System.Data.DataColumn

        Private columnKoyoshaKyuyoShikyuZokaRate As Global.System.Data.DataColumn

        Private columnKoyoshaKyuyoShikyuZokaRateKbn As Global.System.Data.DataColumn

        Private columnChoseiKoyoshaKyuyoGaku As Global.System.Data.DataColumn

        Private columnChoseiHikakuKoyoshaKyuyoGaku As Global.System.Data.DataColumn

        Private columnChoseiKoyoshaKyuyoShikyuZokaGaku As Global.System.Data.DataColumn

        Private columnKeizokuKoyoshaKyuyoShikyuGaku As Global.System.Data.DataColumn

        Private columnKeizokuKoyoshaHikakuKyuyoShikyuGaku As Global.System.Data.DataColumn

        Private columnKeizokuKoyoshaKyuyoShikyuZokaGaku As Global.System.Data.DataColumn

        Private columnKeizokuKoyoshaKyuyoShikyuZokaRate As Global.System.Data.DataColumn

        Private columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn As Global.System.Data.DataColumn

        Private columnKyoikuKunrenhiGaku As Global.System.Data.DataColumn

        Private columnHikakuKyoikuKunrenhiGaku As Global.System.Data.DataColumn

        Private columnKyoikuKunrenhiZokaGaku As Global.System.Data.DataColumn

        Private columnKyoikuKunrenhiZokaRate As Global.System.Data.DataColumn

        Private columnKyoikuKunrenhiZokaRateKbn As Global.System.Data.DataColumn

        Private columnKoyoshaKyuyoHiKyoikuKunrenhiRate As Global.System.Data.DataColumn

        Private columnKoyoshaKyuyoHiKyoikuKunrenhiRateKbn As Global.System.Data.DataColumn

        Private columnKojoTaishoKyuyoZokaGaku As Global.System.Data.DataColumn

        Private columnKoyoshaKyuyoShikyuZokaKojoGaku As Global.System.Data.DataColumn

        Private columnKoyoshaKyuyoShikyuZokaGaku As Global.System.Data.DataColumn

        Private columnTekiyoKbn2 As Global.System.Data.DataColumn

        Private columnDai1TekiyoKeizokuKyuyoZokaRateOver2 As Global.System.Data.DataColumn

        Private columnDai1TekiyoKyoikuKunrenhiZokaRateOver2 As Global.System.Data.DataColumn

        Private columnDai1KuruminEruboshiRateGaitoKbn As Global.System.Data.DataColumn

        Private columnDai1KuruminEruboshiRate As Global.System.Data.DataColumn

        Private columnDai1TekiyoZeigakuKojoGendoGaku2 As Global.System.Data.DataColumn

        Private columnDai2TekiyoKeizokuKyuyoZokaRateOver2 As Global.System.Data.DataColumn

        Private columnDai2TekiyoKyoikuKunrenhiZokaRateOver2 As Global.System.Data.DataColumn

        Private columnDai2KuruminEruboshiRateGaitoKbn As Global.System.Data.DataColumn

        Private columnDai2KuruminEruboshiRate As Global.System.Data.DataColumn

        Private columnDai2TekiyoZeigakuKojoGendoGaku2 As Global.System.Data.DataColumn

        Private columnDai3TekiyoKeizokuKyuyoZokaRateOver2 As Global.System.Data.DataColumn

        Private columnDai3TekiyoKyoikuKunrenhiZokaRateOver2 As Global.System.Data.DataColumn

        Private columnDai3KuruminEruboshiRateGaitoKbn As Global.System.Data.DataColumn

        Private columnDai3KuruminEruboshiRate As Global.System.Data.DataColumn

        Private columnDai3TekiyoZeigakuKojoGendoGaku2 As Global.System.Data.DataColumn

        Private columnHojinZeugakuChoseimaeHojinzeiGaku As Global.System.Data.DataColumn

        Private columnHojinZeugakuChoseimaeHojinzeiGakuKbn As Global.System.Data.DataColumn

        Private columnHojinTokiKijungaku As Global.System.Data.DataColumn

        Private columnHojinTokizeiKojoKanogakuResult As Global.System.Data.DataColumn

        Private columnHojinZeiChokaKoseiGaku As Global.System.Data.DataColumn

        Private columnTokiZeigakuKojoGaku As Global.System.Data.DataColumn

        Private columnZenkiSashihikiTokiZeigakuKijyunZangaku As Global.System.Data.DataColumn

        Private columnZenkiKurikoshiZeigakuKojoGendoChokaGaku As Global.System.Data.DataColumn

        Private columnZenkiKurikoshiZeigakukojoKanoGaku As Global.System.Data.DataColumn

        Private columnZenkiChoseimaeHojinZeigakuChokaKoseiGaku As Global.System.Data.DataColumn

        Private columnZenkiTokiKurikoshiZeigakuKojoGaku As Global.System.Data.DataColumn

        Private columnHojinSpecialKojoGaku As Global.System.Data.DataColumn

        Private columnRowVersion As Global.System.Data.DataColumn

        Private columnLastUpdateUserID As Global.System.Data.DataColumn

        Private columnLastUpdateTime As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x24"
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

        Public ReadOnly Property KimatsuShihonkinGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuShihonkinGaku
            End Get
        End Property

        Public ReadOnly Property MultiStakeHolderKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiStakeHolderKbn
            End Get
        End Property

        Public ReadOnly Property TekiyoKahiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKahiKbn
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property HikakuKoyoShaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKoyoShaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property ShikyuZokaKoyoshaKyuyoZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShikyuZokaKoyoshaKyuyoZokaGaku
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoShikyuZokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoShikyuZokaRate
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoShikyuZokaRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoShikyuZokaRateKbn
            End Get
        End Property

        Public ReadOnly Property ChoseiKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property ChoseiHikakuKoyoshaKyuyoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiHikakuKoyoshaKyuyoGaku
            End Get
        End Property

        Public ReadOnly Property ChoseiKoyoshaKyuyoShikyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseiKoyoshaKyuyoShikyuZokaGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaHikakuKyuyoShikyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaHikakuKyuyoShikyuGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaKyuyoShikyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaKyuyoShikyuZokaGaku
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaKyuyoShikyuZokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaKyuyoShikyuZokaRate
            End Get
        End Property

        Public ReadOnly Property KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeizokuKoyoshaKyuyoShikyuZokaRateKbn
            End Get
        End Property

        Public ReadOnly Property KyoikuKunrenhiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyoikuKunrenhiGaku
            End Get
        End Property

        Public ReadOnly Property HikakuKyoikuKunrenhiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKyoikuKunrenhiGaku
            End Get
        End Property

        Public ReadOnly Property KyoikuKunrenhiZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyoikuKunrenhiZokaGaku
            End Get
        End Property

        Public ReadOnly Property KyoikuKunrenhiZokaRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyoikuKunrenhiZokaRate
            End Get
        End Property

        Public ReadOnly Property KyoikuKunrenhiZokaRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyoikuKunrenhiZokaRateKbn
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoHiKyoikuKunrenhiRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoHiKyoikuKunrenhiRate
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoHiKyoikuKunrenhiRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoHiKyoikuKunrenhiRateKbn
            End Get
        End Property

        Public ReadOnly Property KojoTaishoKyuyoZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoTaishoKyuyoZokaGaku
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoShikyuZokaKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoShikyuZokaKojoGaku
            End Get
        End Property

        Public ReadOnly Property KoyoshaKyuyoShikyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoyoshaKyuyoShikyuZokaGaku
            End Get
        End Property

        Public ReadOnly Property TekiyoKbn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKbn2
            End Get
        End Property

        Public ReadOnly Property Dai1TekiyoKeizokuKyuyoZokaRateOver2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai1TekiyoKeizokuKyuyoZokaRateOver2
            End Get
        End Property

        Public ReadOnly Property Dai1TekiyoKyoikuKunrenhiZokaRateOver2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai1TekiyoKyoikuKunrenhiZokaRateOver2
            End Get
        End Property

        Public ReadOnly Property Dai1KuruminEruboshiRateGaitoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDai1KuruminEruboshiRateGaitoKbn
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB06x24Row
        Public Sub SetKyoikuKunrenhiGakuNull()
            Me(Me.tableM_HtsB06x24.KyoikuKunrenhiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKoyoshaKyuyoShikyuZokaKojoGakuNull()
            Me(Me.tableM_HtsB06x24.KoyoshaKyuyoShikyuZokaKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinTokiKijungakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.HojinTokiKijungakuColumn)
        End Function

        Public Sub SetHojinTokiKijungakuNull()
            Me(Me.tableM_HtsB06x24.HojinTokiKijungakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x24.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x24.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x24.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x24.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
