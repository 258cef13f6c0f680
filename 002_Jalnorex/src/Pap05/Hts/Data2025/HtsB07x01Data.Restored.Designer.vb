' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB07x01Data

    Private tableM_HtsB07x01 As M_HtsB07x01DataTable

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
            If (Not (ds.Tables("M_HtsB07x01")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB07x01DataTable(ds.Tables("M_HtsB07x01")))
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
    Public ReadOnly Property M_HtsB07x01() As M_HtsB07x01DataTable
        Get
            Return Me.tableM_HtsB07x01
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB07x01Data = CType(MyBase.Clone,HtsB07x01Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB07x01 = CType(MyBase.Tables("M_HtsB07x01"),M_HtsB07x01DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB07x01) Is Nothing) Then
                Me.tableM_HtsB07x01.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB07x01Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB07x01 = New M_HtsB07x01DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB07x01)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB07x01DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB07x01"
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

        Public ReadOnly Property KessonkinSonkinSannyuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessonkinSonkinSannyuKbn
            End Get
        End Property

        Public ReadOnly Property KojoMaeShotokuKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMaeShotokuKingaku
            End Get
        End Property

        Public ReadOnly Property KojoMaeShotokuKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoMaeShotokuKingakuKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuKojoGendoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKojoGendoGaku
            End Get
        End Property

        Public ReadOnly Property ShotokuKojoGendoWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKojoGendoWariaiKbn
            End Get
        End Property

        Public ReadOnly Property ShotokuKojoGendoWariaiKbnUwagakiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShotokuKojoGendoWariaiKbnUwagakiKbn
            End Get
        End Property

        Public ReadOnly Property MisumiKessonGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMisumiKessonGakuTotal
            End Get
        End Property

        Public ReadOnly Property TokiKojoGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKojoGakuTotal
            End Get
        End Property

        Public ReadOnly Property YokukiKojoGakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKojoGakuTotal
            End Get
        End Property

        Public ReadOnly Property TokiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKessonGaku
            End Get
        End Property

        Public ReadOnly Property TokiSaigaiKojoMisumiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSaigaiKojoMisumiKessonGaku
            End Get
        End Property

        Public ReadOnly Property TokiSaigaiKojoMisumiKessonGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSaigaiKojoMisumiKessonGakuKbn
            End Get
        End Property

        Public ReadOnly Property TokiSaigaiKurimodoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSaigaiKurimodoshiGaku
            End Get
        End Property

        Public ReadOnly Property TokiSaigaiKurimodoshiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSaigaiKurimodoshiGakuKbn
            End Get
        End Property

        Public ReadOnly Property TokiSaigaiYokukiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSaigaiYokukiKojoGaku
            End Get
        End Property

        Public ReadOnly Property TokiAoiroKojoMisumiKessonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAoiroKojoMisumiKessonGaku
            End Get
        End Property

        Public ReadOnly Property TokiAoiroKojoMisumiKessonGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAoiroKojoMisumiKessonGakuKbn
            End Get
        End Property

        Public ReadOnly Property TokiAoiroKurimodoshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAoiroKurimodoshiGaku
            End Get
        End Property

        Public ReadOnly Property TokiAoiroKurimodoshiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAoiroKurimodoshiGakuKbn
            End Get
        End Property

        Public ReadOnly Property TokiAoiroYokukiKojoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAoiroYokukiKojoGaku
            End Get
        End Property

        Public ReadOnly Property YokukiKurikoshiSoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokukiKurikoshiSoTotal
            End Get
        End Property

        Public ReadOnly Property SaigaiShuruiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiShuruiName
            End Get
        End Property

        Public ReadOnly Property SaigaiStopDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaigaiStopDate
            End Get
        End Property

        Public ReadOnly Property TokiKessonTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKessonTotal
            End Get
        End Property

        Public ReadOnly Property MesshitsuTanaoroshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesshitsuTanaoroshiGaku
            End Get
        End Property

        Public ReadOnly Property MesshitsuTanaoroshiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesshitsuTanaoroshiGakuKbn
            End Get
        End Property

        Public ReadOnly Property MesshitsuKoteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesshitsuKoteiGaku
            End Get
        End Property

        Public ReadOnly Property MesshitsuKoteiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesshitsuKoteiGakuKbn
            End Get
        End Property

        Public ReadOnly Property MesshitsuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesshitsuTotal
            End Get
        End Property

        Public ReadOnly Property KaifukuTanaoroshiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaifukuTanaoroshiGaku
            End Get
        End Property

        Public ReadOnly Property KaifukuTanaoroshiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaifukuTanaoroshiGakuKbn
            End Get
        End Property

        Public ReadOnly Property KaifukuKoteiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaifukuKoteiGaku
            End Get
        End Property

        Public ReadOnly Property KaifukuKoteiGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaifukuKoteiGakuKbn
            End Get
        End Property

        Public ReadOnly Property KaifukuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaifukuTotal
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB07x01Row
        Public Sub SetTokiAoiroYokukiKojoGakuNull()
            Me(Me.tableM_HtsB07x01.TokiAoiroYokukiKojoGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYokukiKurikoshiSoTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.YokukiKurikoshiSoTotalColumn)
        End Function

        Public Sub SetYokukiKurikoshiSoTotalNull()
            Me(Me.tableM_HtsB07x01.YokukiKurikoshiSoTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSaigaiShuruiNameNull()
            Me(Me.tableM_HtsB07x01.SaigaiShuruiNameColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSaigaiStopDateNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.SaigaiStopDateColumn)
        End Function

        Public Sub SetSaigaiStopDateNull()
            Me(Me.tableM_HtsB07x01.SaigaiStopDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHokenTanaoroshiGakuNull()
            Me(Me.tableM_HtsB07x01.HokenTanaoroshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetHokenKoteiGakuNull()
            Me(Me.tableM_HtsB07x01.HokenKoteiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.SashihikiTotalColumn)
        End Function

        Public Sub SetSashihikiTotalNull()
            Me(Me.tableM_HtsB07x01.SashihikiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKampuSaigaiSonshitsuTanaoroshiGakuNull()
            Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuTanaoroshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKampuSaigaiSonshitsuKoteiGakuNull()
            Me(Me.tableM_HtsB07x01.KampuSaigaiSonshitsuKoteiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChukanSaigaiSonshitsuKurimodoshiTotalNull()
            Me(Me.tableM_HtsB07x01.ChukanSaigaiSonshitsuKurimodoshiTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB07x01.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB07x01.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB07x01.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB07x01.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
