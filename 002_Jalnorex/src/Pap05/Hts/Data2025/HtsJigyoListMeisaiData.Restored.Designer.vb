' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsJigyoListMeisaiData

    Private tableM_HtsJigyoListMeisai As M_HtsJigyoListMeisaiDataTable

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
            If (Not (ds.Tables("M_HtsJigyoListMeisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsJigyoListMeisaiDataTable(ds.Tables("M_HtsJigyoListMeisai")))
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
    Public ReadOnly Property M_HtsJigyoListMeisai() As M_HtsJigyoListMeisaiDataTable
        Get
            Return Me.tableM_HtsJigyoListMeisai
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsJigyoListMeisaiData = CType(MyBase.Clone,HtsJigyoListMeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsJigyoListMeisai = CType(MyBase.Tables("M_HtsJigyoListMeisai"),M_HtsJigyoListMeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsJigyoListMeisai) Is Nothing) Then
                Me.tableM_HtsJigyoListMeisai.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsJigyoListMeisaiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsJigyoListMeisai = New M_HtsJigyoListMeisaiDataTable()
        MyBase.Tables.Add(Me.tableM_HtsJigyoListMeisai)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsJigyoListMeisaiDataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsJigyoListMeisai"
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

        Public ReadOnly Property TodofukenCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenCode
            End Get
        End Property

        Public ReadOnly Property TodofukenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTodofukenName
            End Get
        End Property

        Public ReadOnly Property JigyoNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoNofuGaku
            End Get
        End Property

        Public ReadOnly Property JigyoChukanNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoChukanNofu
            End Get
        End Property

        Public ReadOnly Property JigyoShinkokuNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShinkokuNofuUp
            End Get
        End Property

        Public ReadOnly Property JigyoShinkokuNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoShinkokuNofuDown
            End Get
        End Property

        Public ReadOnly Property JigyoMikomiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoMikomiNofu
            End Get
        End Property

        Public ReadOnly Property JigyoSashihikiNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoSashihikiNofuUp
            End Get
        End Property

        Public ReadOnly Property JigyoSashihikiNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoSashihikiNofuDown
            End Get
        End Property

        Public ReadOnly Property JigyoRaikiyoteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoRaikiyoteiNofu
            End Get
        End Property

        Public ReadOnly Property JigyoRaikiyoteiNofuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoRaikiyoteiNofuKbn
            End Get
        End Property

        Public ReadOnly Property ChihohojinNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinNofuGaku
            End Get
        End Property

        Public ReadOnly Property ChihohojinChukanNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinChukanNofu
            End Get
        End Property

        Public ReadOnly Property ChihohojinShinkokuNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinShinkokuNofuUp
            End Get
        End Property

        Public ReadOnly Property ChihohojinShinkokuNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinShinkokuNofuDown
            End Get
        End Property

        Public ReadOnly Property ChihohojinMikomiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinMikomiNofu
            End Get
        End Property

        Public ReadOnly Property ChihohojinSashihikiNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinSashihikiNofuUp
            End Get
        End Property

        Public ReadOnly Property ChihohojinSashihikiNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinSashihikiNofuDown
            End Get
        End Property

        Public ReadOnly Property ChihohojinRaikiyoteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinRaikiyoteiNofu
            End Get
        End Property

        Public ReadOnly Property ChihohojinRaikiyoteiNofuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihohojinRaikiyoteiNofuKbn
            End Get
        End Property

        Public ReadOnly Property HojinNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNofuGaku
            End Get
        End Property

        Public ReadOnly Property HojinChukanNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinChukanNofu
            End Get
        End Property

        Public ReadOnly Property HojinShinkokuNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinShinkokuNofuUp
            End Get
        End Property

        Public ReadOnly Property HojinShinkokuNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinShinkokuNofuDown
            End Get
        End Property

        Public ReadOnly Property HojinMikomiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinMikomiNofu
            End Get
        End Property

        Public ReadOnly Property HojinSashihikiNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinSashihikiNofuUp
            End Get
        End Property

        Public ReadOnly Property HojinSashihikiNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinSashihikiNofuDown
            End Get
        End Property

        Public ReadOnly Property HojinRaikiyoteiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinRaikiyoteiNofu
            End Get
        End Property

        Public ReadOnly Property HojinRaikiyoteiNofuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinRaikiyoteiNofuKbn
            End Get
        End Property

        Public ReadOnly Property KintoNofuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoNofuGaku
            End Get
        End Property

        Public ReadOnly Property KintoChukanNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoChukanNofu
            End Get
        End Property

        Public ReadOnly Property KintoShinkokuNofuUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoShinkokuNofuUp
            End Get
        End Property

        Public ReadOnly Property KintoShinkokuNofuDownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoShinkokuNofuDown
            End Get
        End Property

        Public ReadOnly Property KintoMikomiNofuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKintoMikomiNofu
            End Get
        End Property
    End Class

    Partial Public Class M_HtsJigyoListMeisaiRow
        Public Sub SetChihohojinRaikiyoteiNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.ChihohojinRaikiyoteiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinNofuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.HojinNofuGakuColumn)
        End Function

        Public Function IsHojinChukanNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.HojinChukanNofuColumn)
        End Function

        Public Function IsHojinShinkokuNofuDownNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.HojinShinkokuNofuDownColumn)
        End Function

        Public Function IsHojinRaikiyoteiNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuColumn)
        End Function

        Public Sub SetHojinRaikiyoteiNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHojinRaikiyoteiNofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.HojinRaikiyoteiNofuKbnColumn)
        End Function

        Public Function IsKintoNofuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.KintoNofuGakuColumn)
        End Function

        Public Function IsKintoChukanNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.KintoChukanNofuColumn)
        End Function

        Public Function IsKintoShinkokuNofuUpNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.KintoShinkokuNofuUpColumn)
        End Function

        Public Function IsKintoRaikiyoteiNofuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuColumn)
        End Function

        Public Sub SetKintoRaikiyoteiNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKintoRaikiyoteiNofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.KintoRaikiyoteiNofuKbnColumn)
        End Function

        Public Sub SetDofuChukanNofuNull()
            Me(Me.tableM_HtsJigyoListMeisai.DofuChukanNofuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsJigyoListMeisai.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsJigyoListMeisai.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsJigyoListMeisai.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsJigyoListMeisai.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
