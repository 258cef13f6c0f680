Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HtsB11x01MeisaiData"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class HtsB11x01MeisaiData
    Inherits Global.System.Data.DataSet
    
    Private tableM_HtsB11x01Meisai As M_HtsB11x01MeisaiDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M_HtsB11x01Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB11x01MeisaiDataTable(ds.Tables("M_HtsB11x01Meisai")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M_HtsB11x01Meisai() As M_HtsB11x01MeisaiDataTable
        Get
            Return Me.tableM_HtsB11x01Meisai
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HtsB11x01MeisaiData = CType(MyBase.Clone,HtsB11x01MeisaiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("M_HtsB11x01Meisai")) Is Nothing) Then
                MyBase.Tables.Add(New M_HtsB11x01MeisaiDataTable(ds.Tables("M_HtsB11x01Meisai")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_HtsB11x01Meisai = CType(MyBase.Tables("M_HtsB11x01Meisai"),M_HtsB11x01MeisaiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_HtsB11x01Meisai) Is Nothing) Then
                Me.tableM_HtsB11x01Meisai.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_HtsB11x01Meisai = New M_HtsB11x01MeisaiDataTable
        MyBase.Tables.Add(Me.tableM_HtsB11x01Meisai)
        Me.CaseSensitive = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeM_HtsB11x01Meisai() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As HtsB11x01MeisaiData = New HtsB11x01MeisaiData
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_HtsB11x01MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB11x01MeisaiRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M_HtsB11x01MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB11x01MeisaiRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnMeisaiID As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnHojinName As Global.System.Data.DataColumn
        
        Private columnGaikokuSeifu As Global.System.Data.DataColumn
        
        Private columnKobetsuJiyuGo As Global.System.Data.DataColumn
        
        Private columnKobetsuJiyuGoSub As Global.System.Data.DataColumn
        
        Private columnHasseiJiki As Global.System.Data.DataColumn
        
        Private columnTokiKuriireGaku As Global.System.Data.DataColumn
        
        Private columnKobetsuGaku As Global.System.Data.DataColumn
        
        Private columnKobetsu5YearsGaku As Global.System.Data.DataColumn
        
        Private columnTampokenMikomiGaku As Global.System.Data.DataColumn
        
        Private columnOtherHoshoMikomiGaku As Global.System.Data.DataColumn
        
        Private columnOtherMikomiGaku As Global.System.Data.DataColumn
        
        Private columnMikomiTotal As Global.System.Data.DataColumn
        
        Private columnSaikenJogaiGaku As Global.System.Data.DataColumn
        
        Private columnSashihikiSaikenGaku As Global.System.Data.DataColumn
        
        Private columnKuriireLimit9611Gaku As Global.System.Data.DataColumn
        
        Private columnKuriireLimit9612Gaku As Global.System.Data.DataColumn
        
        Private columnKuriireLimit9613Gaku As Global.System.Data.DataColumn
        
        Private columnKuriireLimit9614Gaku As Global.System.Data.DataColumn
        
        Private columnKuriireLimitChokaGaku As Global.System.Data.DataColumn
        
        Private columnKashidaoreTotalKasanGaku As Global.System.Data.DataColumn
        
        Private columnKashidaoreTotalKasanGakuKbn As Global.System.Data.DataColumn
        
        Private columnZenkiKobetsuGaku As Global.System.Data.DataColumn
        
        Private columnZenkiKobetsuUrikakeGaku As Global.System.Data.DataColumn
        
        Private columnZenkiKobetsuUrikakeTokiKashidaoreGaku As Global.System.Data.DataColumn
        
        Private columnZenkiKobetsuUrikakeTokiTaishoGaku As Global.System.Data.DataColumn
        
        Private columnSelectGaku23Or24 As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M_HtsB11x01Meisai"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MeisaiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeisaiID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HojinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GaikokuSeifuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGaikokuSeifu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KobetsuJiyuGoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsuJiyuGo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KobetsuJiyuGoSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsuJiyuGoSub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HasseiJikiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHasseiJiki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TokiKuriireGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokiKuriireGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KobetsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kobetsu5YearsGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKobetsu5YearsGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TampokenMikomiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTampokenMikomiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherHoshoMikomiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherHoshoMikomiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtherMikomiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherMikomiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MikomiTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMikomiTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SaikenJogaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaikenJogaiGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SashihikiSaikenGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSashihikiSaikenGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireLimit9611GakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireLimit9611Gaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireLimit9612GakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireLimit9612Gaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireLimit9613GakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireLimit9613Gaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireLimit9614GakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireLimit9614Gaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KuriireLimitChokaGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKuriireLimitChokaGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashidaoreTotalKasanGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreTotalKasanGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KashidaoreTotalKasanGakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKashidaoreTotalKasanGakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKobetsuGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKobetsuGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKobetsuUrikakeGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKobetsuUrikakeGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKobetsuUrikakeTokiKashidaoreGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKobetsuUrikakeTokiKashidaoreGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZenkiKobetsuUrikakeTokiTaishoGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZenkiKobetsuUrikakeTokiTaishoGaku
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SelectGaku23Or24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelectGaku23Or24
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB11x01MeisaiRow
            Get
                Return CType(Me.Rows(index),M_HtsB11x01MeisaiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB11x01MeisaiRowChanging As M_HtsB11x01MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB11x01MeisaiRowChanged As M_HtsB11x01MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB11x01MeisaiRowDeleting As M_HtsB11x01MeisaiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB11x01MeisaiRowDeleted As M_HtsB11x01MeisaiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_HtsB11x01MeisaiRow(ByVal row As M_HtsB11x01MeisaiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddM_HtsB11x01MeisaiRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer, ByVal Address As String, ByVal HojinName As String, ByVal GaikokuSeifu As String, ByVal KobetsuJiyuGo As Integer, ByVal KobetsuJiyuGoSub As String, ByVal HasseiJiki As Date, ByVal TokiKuriireGaku As Decimal, ByVal KobetsuGaku As Decimal, ByVal Kobetsu5YearsGaku As Decimal, ByVal TampokenMikomiGaku As Decimal, ByVal OtherHoshoMikomiGaku As Decimal, ByVal OtherMikomiGaku As Decimal, ByVal MikomiTotal As Decimal, ByVal SaikenJogaiGaku As Decimal, ByVal SashihikiSaikenGaku As Decimal, ByVal KuriireLimit9611Gaku As Decimal, ByVal KuriireLimit9612Gaku As Decimal, ByVal KuriireLimit9613Gaku As Decimal, ByVal KuriireLimit9614Gaku As Decimal, ByVal KuriireLimitChokaGaku As Decimal, ByVal KashidaoreTotalKasanGaku As Decimal, ByVal KashidaoreTotalKasanGakuKbn As Boolean, ByVal ZenkiKobetsuGaku As Decimal, ByVal ZenkiKobetsuUrikakeGaku As Decimal, ByVal ZenkiKobetsuUrikakeTokiKashidaoreGaku As Decimal, ByVal ZenkiKobetsuUrikakeTokiTaishoGaku As Decimal, ByVal SelectGaku23Or24 As Decimal, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As M_HtsB11x01MeisaiRow
            Dim rowM_HtsB11x01MeisaiRow As M_HtsB11x01MeisaiRow = CType(Me.NewRow,M_HtsB11x01MeisaiRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, MeisaiID, Address, HojinName, GaikokuSeifu, KobetsuJiyuGo, KobetsuJiyuGoSub, HasseiJiki, TokiKuriireGaku, KobetsuGaku, Kobetsu5YearsGaku, TampokenMikomiGaku, OtherHoshoMikomiGaku, OtherMikomiGaku, MikomiTotal, SaikenJogaiGaku, SashihikiSaikenGaku, KuriireLimit9611Gaku, KuriireLimit9612Gaku, KuriireLimit9613Gaku, KuriireLimit9614Gaku, KuriireLimitChokaGaku, KashidaoreTotalKasanGaku, KashidaoreTotalKasanGakuKbn, ZenkiKobetsuGaku, ZenkiKobetsuUrikakeGaku, ZenkiKobetsuUrikakeTokiKashidaoreGaku, ZenkiKobetsuUrikakeTokiTaishoGaku, SelectGaku23Or24, RowVersion, LastUpdateUserID, LastUpdateTime}
            rowM_HtsB11x01MeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM_HtsB11x01MeisaiRow)
            Return rowM_HtsB11x01MeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDMeisaiID(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal MeisaiID As Integer) As M_HtsB11x01MeisaiRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, MeisaiID}),M_HtsB11x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_HtsB11x01MeisaiDataTable = CType(MyBase.Clone,M_HtsB11x01MeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_HtsB11x01MeisaiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnMeisaiID = MyBase.Columns("MeisaiID")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnHojinName = MyBase.Columns("HojinName")
            Me.columnGaikokuSeifu = MyBase.Columns("GaikokuSeifu")
            Me.columnKobetsuJiyuGo = MyBase.Columns("KobetsuJiyuGo")
            Me.columnKobetsuJiyuGoSub = MyBase.Columns("KobetsuJiyuGoSub")
            Me.columnHasseiJiki = MyBase.Columns("HasseiJiki")
            Me.columnTokiKuriireGaku = MyBase.Columns("TokiKuriireGaku")
            Me.columnKobetsuGaku = MyBase.Columns("KobetsuGaku")
            Me.columnKobetsu5YearsGaku = MyBase.Columns("Kobetsu5YearsGaku")
            Me.columnTampokenMikomiGaku = MyBase.Columns("TampokenMikomiGaku")
            Me.columnOtherHoshoMikomiGaku = MyBase.Columns("OtherHoshoMikomiGaku")
            Me.columnOtherMikomiGaku = MyBase.Columns("OtherMikomiGaku")
            Me.columnMikomiTotal = MyBase.Columns("MikomiTotal")
            Me.columnSaikenJogaiGaku = MyBase.Columns("SaikenJogaiGaku")
            Me.columnSashihikiSaikenGaku = MyBase.Columns("SashihikiSaikenGaku")
            Me.columnKuriireLimit9611Gaku = MyBase.Columns("KuriireLimit9611Gaku")
            Me.columnKuriireLimit9612Gaku = MyBase.Columns("KuriireLimit9612Gaku")
            Me.columnKuriireLimit9613Gaku = MyBase.Columns("KuriireLimit9613Gaku")
            Me.columnKuriireLimit9614Gaku = MyBase.Columns("KuriireLimit9614Gaku")
            Me.columnKuriireLimitChokaGaku = MyBase.Columns("KuriireLimitChokaGaku")
            Me.columnKashidaoreTotalKasanGaku = MyBase.Columns("KashidaoreTotalKasanGaku")
            Me.columnKashidaoreTotalKasanGakuKbn = MyBase.Columns("KashidaoreTotalKasanGakuKbn")
            Me.columnZenkiKobetsuGaku = MyBase.Columns("ZenkiKobetsuGaku")
            Me.columnZenkiKobetsuUrikakeGaku = MyBase.Columns("ZenkiKobetsuUrikakeGaku")
            Me.columnZenkiKobetsuUrikakeTokiKashidaoreGaku = MyBase.Columns("ZenkiKobetsuUrikakeTokiKashidaoreGaku")
            Me.columnZenkiKobetsuUrikakeTokiTaishoGaku = MyBase.Columns("ZenkiKobetsuUrikakeTokiTaishoGaku")
            Me.columnSelectGaku23Or24 = MyBase.Columns("SelectGaku23Or24")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnHojinName = New Global.System.Data.DataColumn("HojinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinName)
            Me.columnGaikokuSeifu = New Global.System.Data.DataColumn("GaikokuSeifu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGaikokuSeifu)
            Me.columnKobetsuJiyuGo = New Global.System.Data.DataColumn("KobetsuJiyuGo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKobetsuJiyuGo)
            Me.columnKobetsuJiyuGoSub = New Global.System.Data.DataColumn("KobetsuJiyuGoSub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKobetsuJiyuGoSub)
            Me.columnHasseiJiki = New Global.System.Data.DataColumn("HasseiJiki", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasseiJiki)
            Me.columnTokiKuriireGaku = New Global.System.Data.DataColumn("TokiKuriireGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKuriireGaku)
            Me.columnKobetsuGaku = New Global.System.Data.DataColumn("KobetsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKobetsuGaku)
            Me.columnKobetsu5YearsGaku = New Global.System.Data.DataColumn("Kobetsu5YearsGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKobetsu5YearsGaku)
            Me.columnTampokenMikomiGaku = New Global.System.Data.DataColumn("TampokenMikomiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTampokenMikomiGaku)
            Me.columnOtherHoshoMikomiGaku = New Global.System.Data.DataColumn("OtherHoshoMikomiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherHoshoMikomiGaku)
            Me.columnOtherMikomiGaku = New Global.System.Data.DataColumn("OtherMikomiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherMikomiGaku)
            Me.columnMikomiTotal = New Global.System.Data.DataColumn("MikomiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMikomiTotal)
            Me.columnSaikenJogaiGaku = New Global.System.Data.DataColumn("SaikenJogaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaikenJogaiGaku)
            Me.columnSashihikiSaikenGaku = New Global.System.Data.DataColumn("SashihikiSaikenGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSashihikiSaikenGaku)
            Me.columnKuriireLimit9611Gaku = New Global.System.Data.DataColumn("KuriireLimit9611Gaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireLimit9611Gaku)
            Me.columnKuriireLimit9612Gaku = New Global.System.Data.DataColumn("KuriireLimit9612Gaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireLimit9612Gaku)
            Me.columnKuriireLimit9613Gaku = New Global.System.Data.DataColumn("KuriireLimit9613Gaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireLimit9613Gaku)
            Me.columnKuriireLimit9614Gaku = New Global.System.Data.DataColumn("KuriireLimit9614Gaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireLimit9614Gaku)
            Me.columnKuriireLimitChokaGaku = New Global.System.Data.DataColumn("KuriireLimitChokaGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKuriireLimitChokaGaku)
            Me.columnKashidaoreTotalKasanGaku = New Global.System.Data.DataColumn("KashidaoreTotalKasanGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreTotalKasanGaku)
            Me.columnKashidaoreTotalKasanGakuKbn = New Global.System.Data.DataColumn("KashidaoreTotalKasanGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKashidaoreTotalKasanGakuKbn)
            Me.columnZenkiKobetsuGaku = New Global.System.Data.DataColumn("ZenkiKobetsuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKobetsuGaku)
            Me.columnZenkiKobetsuUrikakeGaku = New Global.System.Data.DataColumn("ZenkiKobetsuUrikakeGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKobetsuUrikakeGaku)
            Me.columnZenkiKobetsuUrikakeTokiKashidaoreGaku = New Global.System.Data.DataColumn("ZenkiKobetsuUrikakeTokiKashidaoreGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKobetsuUrikakeTokiKashidaoreGaku)
            Me.columnZenkiKobetsuUrikakeTokiTaishoGaku = New Global.System.Data.DataColumn("ZenkiKobetsuUrikakeTokiTaishoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenkiKobetsuUrikakeTokiTaishoGaku)
            Me.columnSelectGaku23Or24 = New Global.System.Data.DataColumn("SelectGaku23Or24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelectGaku23Or24)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB11x01MeisaiRow() As M_HtsB11x01MeisaiRow
            Return CType(Me.NewRow,M_HtsB11x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB11x01MeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB11x01MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB11x01MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB11x01MeisaiRowChanged(Me, New M_HtsB11x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB11x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB11x01MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB11x01MeisaiRowChanging(Me, New M_HtsB11x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB11x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB11x01MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB11x01MeisaiRowDeleted(Me, New M_HtsB11x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB11x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB11x01MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB11x01MeisaiRowDeleting(Me, New M_HtsB11x01MeisaiRowChangeEvent(CType(e.Row,M_HtsB11x01MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB11x01MeisaiRow(ByVal row As M_HtsB11x01MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HtsB11x01MeisaiData = New HtsB11x01MeisaiData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M_HtsB11x01MeisaiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB11x01MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB11x01Meisai As M_HtsB11x01MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB11x01Meisai = CType(Me.Table,M_HtsB11x01MeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsB11x01Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB11x01Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB11x01Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAddress() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.AddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.AddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Address() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB11x01Meisai.AddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'Address' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.AddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinName() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.HojinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB11x01Meisai.HojinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'HojinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.HojinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGaikokuSeifu() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.GaikokuSeifuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.GaikokuSeifuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GaikokuSeifu() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB11x01Meisai.GaikokuSeifuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'GaikokuSeifu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.GaikokuSeifuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsuJiyuGo() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KobetsuJiyuGo() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KobetsuJiyuGo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsuJiyuGoSub() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoSubColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoSubColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KobetsuJiyuGoSub() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoSubColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KobetsuJiyuGoSub' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoSubColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHasseiJiki() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.HasseiJikiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.HasseiJikiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiJiki() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB11x01Meisai.HasseiJikiColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'HasseiJiki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.HasseiJikiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKuriireGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.TokiKuriireGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.TokiKuriireGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKuriireGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.TokiKuriireGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'TokiKuriireGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.TokiKuriireGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KobetsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KobetsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KobetsuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.KobetsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KobetsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KobetsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKobetsu5YearsGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.Kobetsu5YearsGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.Kobetsu5YearsGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kobetsu5YearsGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.Kobetsu5YearsGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'Kobetsu5YearsGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.Kobetsu5YearsGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTampokenMikomiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.TampokenMikomiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.TampokenMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TampokenMikomiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.TampokenMikomiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'TampokenMikomiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.TampokenMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherHoshoMikomiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.OtherHoshoMikomiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.OtherHoshoMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherHoshoMikomiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.OtherHoshoMikomiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'OtherHoshoMikomiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.OtherHoshoMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherMikomiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.OtherMikomiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.OtherMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherMikomiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.OtherMikomiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'OtherMikomiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.OtherMikomiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMikomiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.MikomiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.MikomiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MikomiTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.MikomiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'MikomiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.MikomiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSaikenJogaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.SaikenJogaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.SaikenJogaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SaikenJogaiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.SaikenJogaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'SaikenJogaiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.SaikenJogaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiSaikenGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.SashihikiSaikenGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.SashihikiSaikenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiSaikenGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.SashihikiSaikenGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'SashihikiSaikenGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.SashihikiSaikenGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireLimit9611Gaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9611GakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9611GakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireLimit9611Gaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9611GakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KuriireLimit9611Gaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9611GakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireLimit9612Gaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9612GakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9612GakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireLimit9612Gaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9612GakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KuriireLimit9612Gaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9612GakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireLimit9613Gaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9613GakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9613GakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireLimit9613Gaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9613GakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KuriireLimit9613Gaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9613GakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireLimit9614Gaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9614GakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9614GakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireLimit9614Gaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9614GakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KuriireLimit9614Gaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9614GakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKuriireLimitChokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KuriireLimitChokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimitChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KuriireLimitChokaGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.KuriireLimitChokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KuriireLimitChokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KuriireLimitChokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreTotalKasanGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreTotalKasanGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KashidaoreTotalKasanGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashidaoreTotalKasanGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashidaoreTotalKasanGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'KashidaoreTotalKasanGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKobetsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKobetsuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'ZenkiKobetsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKobetsuUrikakeGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKobetsuUrikakeGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'ZenkiKobetsuUrikakeGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKobetsuUrikakeTokiKashidaoreGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiKashidaoreGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiKashidaoreGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKobetsuUrikakeTokiKashidaoreGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiKashidaoreGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'ZenkiKobetsuUrikakeTokiKashidaoreGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiKashidaoreGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiKobetsuUrikakeTokiTaishoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiTaishoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiTaishoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiKobetsuUrikakeTokiTaishoGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiTaishoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'ZenkiKobetsuUrikakeTokiTaishoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiTaishoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSelectGaku23Or24() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.SelectGaku23Or24Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.SelectGaku23Or24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SelectGaku23Or24() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB11x01Meisai.SelectGaku23Or24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'SelectGaku23Or24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.SelectGaku23Or24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB11x01Meisai.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB11x01Meisai.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableM_HtsB11x01Meisai.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB11x01Meisai.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB11x01Meisai' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB11x01Meisai.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.AddressColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAddressNull()
            Me(Me.tableM_HtsB11x01Meisai.AddressColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHojinNameNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.HojinNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHojinNameNull()
            Me(Me.tableM_HtsB11x01Meisai.HojinNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGaikokuSeifuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.GaikokuSeifuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGaikokuSeifuNull()
            Me(Me.tableM_HtsB11x01Meisai.GaikokuSeifuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKobetsuJiyuGoNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKobetsuJiyuGoNull()
            Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKobetsuJiyuGoSubNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoSubColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKobetsuJiyuGoSubNull()
            Me(Me.tableM_HtsB11x01Meisai.KobetsuJiyuGoSubColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHasseiJikiNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.HasseiJikiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHasseiJikiNull()
            Me(Me.tableM_HtsB11x01Meisai.HasseiJikiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTokiKuriireGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.TokiKuriireGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTokiKuriireGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.TokiKuriireGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKobetsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KobetsuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKobetsuGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.KobetsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKobetsu5YearsGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.Kobetsu5YearsGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKobetsu5YearsGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.Kobetsu5YearsGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTampokenMikomiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.TampokenMikomiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTampokenMikomiGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.TampokenMikomiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherHoshoMikomiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.OtherHoshoMikomiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherHoshoMikomiGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.OtherHoshoMikomiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOtherMikomiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.OtherMikomiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOtherMikomiGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.OtherMikomiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMikomiTotalNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.MikomiTotalColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMikomiTotalNull()
            Me(Me.tableM_HtsB11x01Meisai.MikomiTotalColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaikenJogaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.SaikenJogaiGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaikenJogaiGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.SaikenJogaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSashihikiSaikenGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.SashihikiSaikenGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSashihikiSaikenGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.SashihikiSaikenGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireLimit9611GakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KuriireLimit9611GakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireLimit9611GakuNull()
            Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9611GakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireLimit9612GakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KuriireLimit9612GakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireLimit9612GakuNull()
            Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9612GakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireLimit9613GakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KuriireLimit9613GakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireLimit9613GakuNull()
            Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9613GakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireLimit9614GakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KuriireLimit9614GakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireLimit9614GakuNull()
            Me(Me.tableM_HtsB11x01Meisai.KuriireLimit9614GakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKuriireLimitChokaGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KuriireLimitChokaGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKuriireLimitChokaGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.KuriireLimitChokaGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashidaoreTotalKasanGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashidaoreTotalKasanGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKashidaoreTotalKasanGakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKashidaoreTotalKasanGakuKbnNull()
            Me(Me.tableM_HtsB11x01Meisai.KashidaoreTotalKasanGakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKobetsuGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKobetsuGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKobetsuUrikakeGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKobetsuUrikakeGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKobetsuUrikakeTokiKashidaoreGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiKashidaoreGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKobetsuUrikakeTokiKashidaoreGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiKashidaoreGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZenkiKobetsuUrikakeTokiTaishoGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiTaishoGakuColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZenkiKobetsuUrikakeTokiTaishoGakuNull()
            Me(Me.tableM_HtsB11x01Meisai.ZenkiKobetsuUrikakeTokiTaishoGakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSelectGaku23Or24Null() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.SelectGaku23Or24Column.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSelectGaku23Or24Null()
            Me(Me.tableM_HtsB11x01Meisai.SelectGaku23Or24Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_HtsB11x01Meisai.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_HtsB11x01Meisai.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_HtsB11x01Meisai.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_HtsB11x01Meisai.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_HtsB11x01MeisaiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_HtsB11x01MeisaiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_HtsB11x01MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_HtsB11x01MeisaiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
End Namespace
