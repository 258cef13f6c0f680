' Members of the generated typed DataSet that none of its pieces holds, restored from its InitClass.
Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x03Data

    Private tableM_HtsB06x03 As M_HtsB06x03DataTable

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
            If (Not (ds.Tables("M_HtsB06x03")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB06x03DataTable(ds.Tables("M_HtsB06x03")))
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
    Public ReadOnly Property M_HtsB06x03() As M_HtsB06x03DataTable
        Get
            Return Me.tableM_HtsB06x03
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB06x03Data = CType(MyBase.Clone,HtsB06x03Data)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB06x03 = CType(MyBase.Tables("M_HtsB06x03"),M_HtsB06x03DataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB06x03) Is Nothing) Then
                Me.tableM_HtsB06x03.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "HtsB06x03Data"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB06x03 = New M_HtsB06x03DataTable()
        MyBase.Tables.Add(Me.tableM_HtsB06x03)
        Me.CaseSensitive = true
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class M_HtsB06x03DataTable
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB06x03"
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

        Public ReadOnly Property KojoGendogakuHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuHojinzei
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuHojinzeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuHojinzeiKbn
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuChihoHojinzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuChihoHojinzei
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuChihoHojinzeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuChihoHojinzeiKbn
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuDofukenZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuDofukenZeiritsu
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuDofukenZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuDofukenZei
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuDofukenZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuDofukenZeiKbn
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuShichosonZeiritsuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuShichosonZeiritsu
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuShichosonZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuShichosonZei
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuShichosonZeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuShichosonZeiKbn
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuTotal
            End Get
        End Property

        Public ReadOnly Property KojoForeignHojinZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoForeignHojinZeigaku
            End Get
        End Property

        Public ReadOnly Property KojoYoyuGakuKokuzeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoYoyuGakuKokuzei
            End Get
        End Property

        Public ReadOnly Property KojoYoyuGakuDofukenZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoYoyuGakuDofukenZei
            End Get
        End Property

        Public ReadOnly Property KojoYoyuGakuShichosonZeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoYoyuGakuShichosonZei
            End Get
        End Property

        Public ReadOnly Property KojoYoyuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoYoyuGaku
            End Get
        End Property

        Public ReadOnly Property KojoGendogakuOverColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoGendogakuOver
            End Get
        End Property

        Public ReadOnly Property TotalKokuzeiYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalKokuzeiYoyugakuZenkikurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalKokuzeiYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalKokuzeiYoyugakuTokiShiyogaku
            End Get
        End Property

        Public ReadOnly Property TotalKokuzeiYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalKokuzeiYoyugakuYokukiKurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalDofukenYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDofukenYoyugakuZenkikurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalDofukenYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDofukenYoyugakuTokiShiyogaku
            End Get
        End Property

        Public ReadOnly Property TotalDofukenYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDofukenYoyugakuYokukiKurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalShichosonYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShichosonYoyugakuZenkikurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalShichosonYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShichosonYoyugakuTokiShiyogaku
            End Get
        End Property

        Public ReadOnly Property TotalShichosonYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalShichosonYoyugakuYokukiKurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalSubYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSubYoyugakuZenkikurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalSubYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSubYoyugakuTokiShiyogaku
            End Get
        End Property

        Public ReadOnly Property TotalSubYoyugakuYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSubYoyugakuYokukiKurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalYoyugakuZenkikurikoshigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYoyugakuZenkikurikoshigaku
            End Get
        End Property

        Public ReadOnly Property TotalYoyugakuTokiShiyogakuSotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYoyugakuTokiShiyogakuSoto
            End Get
        End Property

        Public ReadOnly Property TotalYoyugakuTokiShiyogakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalYoyugakuTokiShiyogaku
            End Get
        End Property
    End Class

    Partial Public Class M_HtsB06x03Row
        Public Sub SetKojoGendogakuDofukenZeiNull()
            Me(Me.tableM_HtsB06x03.KojoGendogakuDofukenZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Sub SetKojoGendogakuShichosonZeiNull()
            Me(Me.tableM_HtsB06x03.KojoGendogakuShichosonZeiColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property TokiSubYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiSubYoyugakuYokukiKurikoshigakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiSubYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKojoGendogakuOverZenkikurikoshigaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverZenkikurikoshigakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTokiKojoGendogakuOverZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKojoGendogakuOverTokishiyogakuSoto() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverTokishiyogakuSotoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverTokishiyogakuSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTokiKojoGendogakuOverTokishiyogakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverTokishiyogakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverTokishiyogakuSotoColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKojoGendogakuOverTokishiyogaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverTokishiyogakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverTokishiyogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTokiKojoGendogakuOverTokishiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverTokishiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverTokishiyogakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property TokiKojoGendogakuOverYokukiKurikoshigaku() As Decimal
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTokiKojoGendogakuOverYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKojoGendogakuOverYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB06x03.RowVersionColumn.ColumnName), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RowVersion' in table 'M_HtsB06x03' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03.RowVersionColumn)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB06x03.RowVersionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x03.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03.LastUpdateUserIDColumn)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB06x03.LastUpdateUserIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsB06x03.LastUpdateTimeColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastUpdateTime' in table 'M_HtsB06x03' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB06x03.LastUpdateTimeColumn)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB06x03.LastUpdateTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

End Class
End Namespace
