' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB14x09Data

    Private tableM_HtsB14x09 As M_HtsB14x09DataTable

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
            If (Not (ds.Tables("M_HtsB14x09")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB14x09DataTable(ds.Tables("M_HtsB14x09")))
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
    Public ReadOnly Property M_HtsB14x09() As M_HtsB14x09DataTable
        Get
            Return Me.tableM_HtsB14x09
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB14x09Data = CType(MyBase.Clone,HtsB14x09Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB14x09 = CType(MyBase.Tables("M_HtsB14x09"),M_HtsB14x09DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB14x09) Is Nothing) Then
                Me.tableM_HtsB14x09.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB14x09Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB14x09 = New M_HtsB14x09DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB14x09)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB14x09DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB14x09"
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

        Public ReadOnly Property IkoDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkoDate1
            End Get
        End Property

        Public ReadOnly Property ShisanChoboKagaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanChoboKagaku1
            End Get
        End Property

        Public ReadOnly Property FusaiChoboKagaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusaiChoboKagaku1
            End Get
        End Property

        Public ReadOnly Property RiekiTsumitateGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTsumitateGaku1
            End Get
        End Property

        Public ReadOnly Property BokaShisanGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBokaShisanGaku1
            End Get
        End Property

        Public ReadOnly Property ShutokuZaisanZanGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuZaisanZanGaku1
            End Get
        End Property

        Public ReadOnly Property RuisekiEkikinSannyuGau1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuisekiEkikinSannyuGau1
            End Get
        End Property

        Public ReadOnly Property RuisekiSonkinSannyuGau1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuisekiSonkinSannyuGau1
            End Get
        End Property

        Public ReadOnly Property IkoDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkoDate2
            End Get
        End Property

        Public ReadOnly Property ShisanChoboKagaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanChoboKagaku2
            End Get
        End Property

        Public ReadOnly Property FusaiChoboKagaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusaiChoboKagaku2
            End Get
        End Property

        Public ReadOnly Property RiekiTsumitateGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiekiTsumitateGaku2
            End Get
        End Property

        Public ReadOnly Property BokaShisanGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBokaShisanGaku2
            End Get
        End Property

        Public ReadOnly Property ShutokuZaisanZanGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuZaisanZanGaku2
            End Get
        End Property

        Public ReadOnly Property ShushiChokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShushiChokaGaku
            End Get
        End Property

        Public ReadOnly Property JikaHyokasonGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJikaHyokasonGaku
            End Get
        End Property

        Public ReadOnly Property JikaHyokaekiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJikaHyokaekiGaku
            End Get
        End Property

        Public ReadOnly Property ZaisanzangakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaisanzangaku
            End Get
        End Property

        Public ReadOnly Property BokaJunshisanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBokaJunshisanGaku
            End Get
        End Property

        Public ReadOnly Property ToshoChoseiZaisanzangakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToshoChoseiZaisanzangaku
            End Get
        End Property

        Public ReadOnly Property RuisekiEkikinSanyuGau2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuisekiEkikinSanyuGau2
            End Get
        End Property

        Public ReadOnly Property RuisekiSonkinSanyuGau2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuisekiSonkinSanyuGau2
            End Get
        End Property

        Public ReadOnly Property ToshoZaisanzangakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToshoZaisanzangaku
            End Get
        End Property

        Public ReadOnly Property ToshoZaisanzangakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToshoZaisanzangakuKbn
            End Get
        End Property

        Public ReadOnly Property TokiShishutsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiShishutsuGaku
            End Get
        End Property

        Public ReadOnly Property SonkiFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonkiFusannyuGaku
            End Get
        End Property

        Public ReadOnly Property TokiYoninGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiYoninGaku
            End Get
        End Property

        Public ReadOnly Property TokiMokutekiShishutsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiMokutekiShishutsuGaku
            End Get
        End Property

        Public ReadOnly Property TokiJisshiJigyoShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiJisshiJigyoShunyuGaku
            End Get
        End Property

        Public ReadOnly Property EkikiFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEkikiFusannyuGaku
            End Get
        End Property

        Public ReadOnly Property TokiKasanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKasanGaku
            End Get
        End Property

        Public ReadOnly Property JisshiJigyoShunyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJisshiJigyoShunyuGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihiki
            End Get
        End Property

        Public ReadOnly Property TokiSonkinFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiSonkinFusannyuGaku
            End Get
        End Property

        Public ReadOnly Property TokiEkikinFusannyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiEkikinFusannyuGaku
            End Get
        End Property

        Public ReadOnly Property KimatsuZaisanzangakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuZaisanzangaku
            End Get
        End Property

        Public ReadOnly Property IkoDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIkoDate3
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB14x09Row
        Public Sub SetShisanChoboKagaku1Null()
            Me(Me.tableM_HtsB14x09.ShisanChoboKagaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFusaiChoboKagaku1Null()
            Me(Me.tableM_HtsB14x09.FusaiChoboKagaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRiekiTsumitateGaku1Null()
            Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBokaShisanGaku1Null()
            Me(Me.tableM_HtsB14x09.BokaShisanGaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShutokuZaisanZanGaku1Null()
            Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRuisekiEkikinSannyuGau1Null()
            Me(Me.tableM_HtsB14x09.RuisekiEkikinSannyuGau1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRuisekiSonkinSannyuGau1Null()
            Me(Me.tableM_HtsB14x09.RuisekiSonkinSannyuGau1Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShisanChoboKagaku2Null()
            Me(Me.tableM_HtsB14x09.ShisanChoboKagaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFusaiChoboKagaku2Null()
            Me(Me.tableM_HtsB14x09.FusaiChoboKagaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRiekiTsumitateGaku2Null()
            Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBokaShisanGaku2Null()
            Me(Me.tableM_HtsB14x09.BokaShisanGaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShutokuZaisanZanGaku2Null()
            Me(Me.tableM_HtsB14x09.ShutokuZaisanZanGaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShushiChokaGakuNull()
            Me(Me.tableM_HtsB14x09.ShushiChokaGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJikaHyokasonGakuNull()
            Me(Me.tableM_HtsB14x09.JikaHyokasonGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJikaHyokaekiGakuNull()
            Me(Me.tableM_HtsB14x09.JikaHyokaekiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetZaisanzangakuNull()
            Me(Me.tableM_HtsB14x09.ZaisanzangakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBokaJunshisanGakuNull()
            Me(Me.tableM_HtsB14x09.BokaJunshisanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetToshoChoseiZaisanzangakuNull()
            Me(Me.tableM_HtsB14x09.ToshoChoseiZaisanzangakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRuisekiEkikinSanyuGau2Null()
            Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGau2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRuisekiSonkinSanyuGau2Null()
            Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGau2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiShishutsuGakuNull()
            Me(Me.tableM_HtsB14x09.TokiShishutsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSonkiFusannyuGakuNull()
            Me(Me.tableM_HtsB14x09.SonkiFusannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiYoninGakuNull()
            Me(Me.tableM_HtsB14x09.TokiYoninGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiMokutekiShishutsuGakuNull()
            Me(Me.tableM_HtsB14x09.TokiMokutekiShishutsuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiJisshiJigyoShunyuGakuNull()
            Me(Me.tableM_HtsB14x09.TokiJisshiJigyoShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetEkikiFusannyuGakuNull()
            Me(Me.tableM_HtsB14x09.EkikiFusannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiKasanGakuNull()
            Me(Me.tableM_HtsB14x09.TokiKasanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetJisshiJigyoShunyuGakuNull()
            Me(Me.tableM_HtsB14x09.JisshiJigyoShunyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetSashihikiNull()
            Me(Me.tableM_HtsB14x09.SashihikiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiSonkinFusannyuGakuNull()
            Me(Me.tableM_HtsB14x09.TokiSonkinFusannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetTokiEkikinFusannyuGakuNull()
            Me(Me.tableM_HtsB14x09.TokiEkikinFusannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKimatsuZaisanzangakuNull()
            Me(Me.tableM_HtsB14x09.KimatsuZaisanzangakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetShisanChoboKagaku3Null()
            Me(Me.tableM_HtsB14x09.ShisanChoboKagaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetFusaiChoboKagaku3Null()
            Me(Me.tableM_HtsB14x09.FusaiChoboKagaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRiekiTsumitateGaku3Null()
            Me(Me.tableM_HtsB14x09.RiekiTsumitateGaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetBokaShisanGaku3Null()
            Me(Me.tableM_HtsB14x09.BokaShisanGaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMisaiCalcShutokuGakuNull()
            Me(Me.tableM_HtsB14x09.MisaiCalcShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMisaiCalcBokaShisanGakuNull()
            Me(Me.tableM_HtsB14x09.MisaiCalcBokaShisanGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetMisaiCalcShutokuMisaiGakuNull()
            Me(Me.tableM_HtsB14x09.MisaiCalcShutokuMisaiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRuisekiEkikinSanyuGaku3Null()
            Me(Me.tableM_HtsB14x09.RuisekiEkikinSanyuGaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetRuisekiSonkinSanyuGaku3Null()
            Me(Me.tableM_HtsB14x09.RuisekiSonkinSanyuGaku3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property GyoyoMisaiCalcShisanMisaiGakuKbn() As Boolean
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcShisanMisaiGakuKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcShisanMisaiGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property GyoyoMisaiCalcTokiShisanShutokuGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiShisanShutokuGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiShisanShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGyoyoMisaiCalcTokiShisanShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiShisanShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiShisanShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Sub SetGyoyoMisaiCalcTokiShisanShutokuGakuNull()
            Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiShisanShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property GyoyoMisaiCalcTokiEkikinSannyuGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGyoyoMisaiCalcTokiEkikinSannyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Sub SetGyoyoMisaiCalcTokiEkikinSannyuGakuNull()
            Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property GyoyoMisaiCalcTokiEkikinSannyuGakuKbn() As Boolean
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGyoyoMisaiCalcTokiEkikinSannyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcTokiEkikinSannyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property GyoyoMisaiCalcKimatsuShutokuGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcKimatsuShutokuGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcKimatsuShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGyoyoMisaiCalcKimatsuShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcKimatsuShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcKimatsuShutokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Sub SetGyoyoMisaiCalcKimatsuShutokuGakuNull()
            Me(Me.tableM_HtsB14x09.GyoyoMisaiCalcKimatsuShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB14x09.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsB14x09' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x09.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB14x09.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB14x09.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB14x09.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x09.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB14x09.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB14x09.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsB14x09' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB14x09.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB14x09.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB14x09.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB14x09.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB14x09.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
