' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02Data

    Private tableM_HtsB16x02 As M_HtsB16x02DataTable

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
            If (Not (ds.Tables("M_HtsB16x02")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB16x02DataTable(ds.Tables("M_HtsB16x02")))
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
    Public ReadOnly Property M_HtsB16x02() As M_HtsB16x02DataTable
        Get
            Return Me.tableM_HtsB16x02
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB16x02Data = CType(MyBase.Clone,HtsB16x02Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB16x02 = CType(MyBase.Tables("M_HtsB16x02"),M_HtsB16x02DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB16x02) Is Nothing) Then
                Me.tableM_HtsB16x02.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB16x02Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB16x02 = New M_HtsB16x02DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB16x02)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB16x02DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB16x02"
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

        Public ReadOnly Property ShutokuGakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuGakuSoto
            End Get
        End Property

        Public ReadOnly Property ShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShutokuGaku
            End Get
        End Property

        Public ReadOnly Property AsshukuTsumitateGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsshukuTsumitateGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShutokuGaku
            End Get
        End Property

        Public ReadOnly Property SashihikiShutokuGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiShutokuGakuUchi
            End Get
        End Property

        Public ReadOnly Property KisoKimatsuKisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoKimatsuKiso
            End Get
        End Property

        Public ReadOnly Property KisoKimatsuTsumitateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoKimatsuTsumitate
            End Get
        End Property

        Public ReadOnly Property KisoTsumitateTorikuzushiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoTsumitateTorikuzushi
            End Get
        End Property

        Public ReadOnly Property KisoSashihikiKisoSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoSashihikiKisoSoto
            End Get
        End Property

        Public ReadOnly Property KisoSashihikiKisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoSashihikiKiso
            End Get
        End Property

        Public ReadOnly Property KisoSonkinKeijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoSonkinKeijo
            End Get
        End Property

        Public ReadOnly Property KisoZenkiKurikoshiSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiKurikoshiSoto
            End Get
        End Property

        Public ReadOnly Property KisoZenkiKurikoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiKurikoshi
            End Get
        End Property

        Public ReadOnly Property KisoTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoTotal
            End Get
        End Property

        Public ReadOnly Property KisoZenkiKurikoshiSpecialUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiKurikoshiSpecialUchi
            End Get
        End Property

        Public ReadOnly Property KisoZenkiKurikoshiSpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoZenkiKurikoshiSpecial
            End Get
        End Property

        Public ReadOnly Property KisoShokyakuGakuKisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisoShokyakuGakuKiso
            End Get
        End Property

        Public ReadOnly Property KyuSashihikiShutokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSashihikiShutoku
            End Get
        End Property

        Public ReadOnly Property KyuSanshutsuGaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSanshutsuGaku1
            End Get
        End Property

        Public ReadOnly Property KyuZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuZokaGaku
            End Get
        End Property

        Public ReadOnly Property KyuNormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuNormalShokyakuLimit
            End Get
        End Property

        Public ReadOnly Property KyuNormalPrintDelLineKbnLeftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuNormalPrintDelLineKbnLeft
            End Get
        End Property

        Public ReadOnly Property KyuNormalPrintDelLineKbnRightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuNormalPrintDelLineKbnRight
            End Get
        End Property

        Public ReadOnly Property KyuSanshutsuGaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKyuSanshutsuGaku2
            End Get
        End Property

        Public ReadOnly Property ChoseimaeShokyakuGakuKakkoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeShokyakuGakuKakko
            End Get
        End Property

        Public ReadOnly Property ChoseimaeShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChoseimaeShokyakuGaku
            End Get
        End Property

        Public ReadOnly Property ShokyakuHoshoRitsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokyakuHoshoRitsu
            End Get
        End Property

        Public ReadOnly Property KaiteiShutokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiteiShutokuGaku
            End Get
        End Property

        Public ReadOnly Property KaiteiShokyakuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaiteiShokyakuGaku
            End Get
        End Property

        Public ReadOnly Property ZokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZokaGaku
            End Get
        End Property

        Public ReadOnly Property NormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalShokyakuLimit
            End Get
        End Property

        Public ReadOnly Property TokiNormalShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiNormalShokyakuLimit
            End Get
        End Property

        Public ReadOnly Property SpecialShokyakuLimitSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShokyakuLimitSoto
            End Get
        End Property

        Public ReadOnly Property SpecialShokyakuLimitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialShokyakuLimit
            End Get
        End Property

        Public ReadOnly Property ZenkiFusokuGakuUchiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiFusokuGakuUchi
            End Get
        End Property

        Public ReadOnly Property ZenkiFusokuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiFusokuGaku
            End Get
        End Property

        Public ReadOnly Property TokiAllShokyakuLimitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiAllShokyakuLimitTotal
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB16x02Row
        Public Function IsShutokuGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ShutokuGakuSotoColumn)
        End Function

        Public Sub SetShutokuGakuSotoNull()
            Me(Me.tableM_HtsB16x02.ShutokuGakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ShutokuGakuColumn)
        End Function

        Public Sub SetShutokuGakuNull()
            Me(Me.tableM_HtsB16x02.ShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAsshukuTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.AsshukuTsumitateGakuColumn)
        End Function

        Public Sub SetAsshukuTsumitateGakuNull()
            Me(Me.tableM_HtsB16x02.AsshukuTsumitateGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.SashihikiShutokuGakuColumn)
        End Function

        Public Sub SetSashihikiShutokuGakuNull()
            Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShutokuGakuUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.SashihikiShutokuGakuUchiColumn)
        End Function

        Public Sub SetSashihikiShutokuGakuUchiNull()
            Me(Me.tableM_HtsB16x02.SashihikiShutokuGakuUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoKimatsuKisoNull()
            Me(Me.tableM_HtsB16x02.KisoKimatsuKisoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoKimatsuTsumitateNull()
            Me(Me.tableM_HtsB16x02.KisoKimatsuTsumitateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoTsumitateTorikuzushiNull()
            Me(Me.tableM_HtsB16x02.KisoTsumitateTorikuzushiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoSashihikiKisoSotoNull()
            Me(Me.tableM_HtsB16x02.KisoSashihikiKisoSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoSashihikiKisoNull()
            Me(Me.tableM_HtsB16x02.KisoSashihikiKisoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoSonkinKeijoNull()
            Me(Me.tableM_HtsB16x02.KisoSonkinKeijoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiKurikoshiSotoNull()
            Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiKurikoshiNull()
            Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoTotalNull()
            Me(Me.tableM_HtsB16x02.KisoTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiKurikoshiSpecialUchiNull()
            Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoZenkiKurikoshiSpecialNull()
            Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKisoShokyakuGakuKisoNull()
            Me(Me.tableM_HtsB16x02.KisoShokyakuGakuKisoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSashihikiShutokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KyuSashihikiShutokuColumn)
        End Function

        Public Sub SetKyuSashihikiShutokuNull()
            Me(Me.tableM_HtsB16x02.KyuSashihikiShutokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSanshutsuGaku1Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KyuSanshutsuGaku1Column)
        End Function

        Public Sub SetKyuSanshutsuGaku1Null()
            Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KyuZokaGakuColumn)
        End Function

        Public Sub SetKyuZokaGakuNull()
            Me(Me.tableM_HtsB16x02.KyuZokaGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KyuNormalShokyakuLimitColumn)
        End Function

        Public Sub SetKyuNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x02.KyuNormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuNormalPrintDelLineKbnLeftNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnLeftColumn)
        End Function

        Public Sub SetKyuNormalPrintDelLineKbnLeftNull()
            Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnLeftColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuNormalPrintDelLineKbnRightNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnRightColumn)
        End Function

        Public Sub SetKyuNormalPrintDelLineKbnRightNull()
            Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnRightColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKyuSanshutsuGaku2Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KyuSanshutsuGaku2Column)
        End Function

        Public Sub SetKyuSanshutsuGaku2Null()
            Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku2Column) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetChoseimaeShokyakuGakuKakkoNull()
            Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuKakkoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChoseimaeShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuColumn)
        End Function

        Public Sub SetChoseimaeShokyakuGakuNull()
            Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShokyakuHoshoRitsuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ShokyakuHoshoRitsuColumn)
        End Function

        Public Sub SetShokyakuHoshoRitsuNull()
            Me(Me.tableM_HtsB16x02.ShokyakuHoshoRitsuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKaiteiShutokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KaiteiShutokuGakuColumn)
        End Function

        Public Sub SetKaiteiShutokuGakuNull()
            Me(Me.tableM_HtsB16x02.KaiteiShutokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKaiteiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.KaiteiShokyakuGakuColumn)
        End Function

        Public Sub SetKaiteiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x02.KaiteiShokyakuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ZokaGakuColumn)
        End Function

        Public Sub SetZokaGakuNull()
            Me(Me.tableM_HtsB16x02.ZokaGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.NormalShokyakuLimitColumn)
        End Function

        Public Sub SetNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x02.NormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiNormalShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.TokiNormalShokyakuLimitColumn)
        End Function

        Public Sub SetTokiNormalShokyakuLimitNull()
            Me(Me.tableM_HtsB16x02.TokiNormalShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSpecialShokyakuLimitSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.SpecialShokyakuLimitSotoColumn)
        End Function

        Public Sub SetSpecialShokyakuLimitSotoNull()
            Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSpecialShokyakuLimitNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.SpecialShokyakuLimitColumn)
        End Function

        Public Sub SetSpecialShokyakuLimitNull()
            Me(Me.tableM_HtsB16x02.SpecialShokyakuLimitColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiFusokuGakuUchiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ZenkiFusokuGakuUchiColumn)
        End Function

        Public Sub SetZenkiFusokuGakuUchiNull()
            Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuUchiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsZenkiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ZenkiFusokuGakuColumn)
        End Function

        Public Sub SetZenkiFusokuGakuNull()
            Me(Me.tableM_HtsB16x02.ZenkiFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiAllShokyakuLimitTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.TokiAllShokyakuLimitTotalColumn)
        End Function

        Public Sub SetTokiAllShokyakuLimitTotalNull()
            Me(Me.tableM_HtsB16x02.TokiAllShokyakuLimitTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokiShokyakuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.TokiShokyakuGakuColumn)
        End Function

        Public Sub SetTokiShokyakuGakuNull()
            Me(Me.tableM_HtsB16x02.TokiShokyakuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShokyakuGakuFusokuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.SashihikiShokyakuGakuFusokuColumn)
        End Function

        Public Sub SetSashihikiShokyakuGakuFusokuNull()
            Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuFusokuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSashihikiShokyakuGakuChokaNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.SashihikiShokyakuGakuChokaColumn)
        End Function

        Public Sub SetSashihikiShokyakuGakuChokaNull()
            Me(Me.tableM_HtsB16x02.SashihikiShokyakuGakuChokaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaZenkiKurikoshiGakuSotoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuSotoColumn)
        End Function

        Public Sub SetChokaZenkiKurikoshiGakuSotoNull()
            Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuSotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaZenkiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuColumn)
        End Function

        Public Sub SetChokaZenkiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x02.ChokaZenkiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaTokiNinyoFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ChokaTokiNinyoFusokuGakuColumn)
        End Function

        Public Sub SetChokaTokiNinyoFusokuGakuNull()
            Me(Me.tableM_HtsB16x02.ChokaTokiNinyoFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaTokiNinyoTsumitateGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ChokaTokiNinyoTsumitateGakuColumn)
        End Function

        Public Sub SetChokaTokiNinyoTsumitateGakuNull()
            Me(Me.tableM_HtsB16x02.ChokaTokiNinyoTsumitateGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChokaYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.ChokaYokukiKurikoshiGakuColumn)
        End Function

        Public Sub SetChokaYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x02.ChokaYokukiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiFusokuGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiFusokuGakuNull()
            Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuTokiRoundGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.FusokuTokiRoundGakuColumn)
        End Function

        Public Sub SetFusokuTokiRoundGakuNull()
            Me(Me.tableM_HtsB16x02.FusokuTokiRoundGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiGakuNull()
            Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFusokuYokukiKurikoshiZenkiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiZenkiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiZenkiGakuNull()
            Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiZenkiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FusokuYokukiKurikoshiTokiGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiTokiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsFusokuYokukiKurikoshiTokiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiTokiGakuColumn)
        End Function

        Public Sub SetFusokuYokukiKurikoshiTokiGakuNull()
            Me(Me.tableM_HtsB16x02.FusokuYokukiKurikoshiTokiGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property MergerSpecialShokyakuFusokuGaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.MergerSpecialShokyakuFusokuGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NMergerSpecialShokyakuFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.MergerSpecialShokyakuFusokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.MergerSpecialShokyakuFusokuGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsMergerSpecialShokyakuFusokuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.MergerSpecialShokyakuFusokuGakuColumn)
        End Function

        Public Sub SetMergerSpecialShokyakuFusokuGakuNull()
            Me(Me.tableM_HtsB16x02.MergerSpecialShokyakuFusokuGakuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tekiyo() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x02.TekiyoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTekiyo() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.TekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.TekiyoColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsTekiyoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.TekiyoColumn)
        End Function

        Public Sub SetTekiyoNull()
            Me(Me.tableM_HtsB16x02.TekiyoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x02.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsB16x02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB16x02.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x02.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB16x02.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB16x02.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsB16x02' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB16x02.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB16x02.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
