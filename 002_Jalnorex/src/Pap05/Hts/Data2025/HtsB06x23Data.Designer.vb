Namespace Pap05.Hts.Data2025
    '''<summary>
    '''Represents a strongly typed in-memory cache of data.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     Global.System.Xml.Serialization.XmlRootAttribute("HtsB06x23Data"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Public Class HtsB06x23Data
        Inherits Global.System.Data.DataSet
        
        Public Const TypeDataSetId As String = "HtsB06x23Data"
        
        Private tableM_HtsB06x23 As M_HtsB06x23DataTable
        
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
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
                If (Not (ds.Tables("M_HtsB06x23")) Is Nothing) Then
                    MyBase.Tables.Add(New M_HtsB06x23DataTable(ds.Tables("M_HtsB06x23")))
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
        Public ReadOnly Property M_HtsB06x23() As M_HtsB06x23DataTable
            Get
                Return Me.tableM_HtsB06x23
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
            Dim cln As HtsB06x23Data = CType(MyBase.Clone,HtsB06x23Data)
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
                Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
                ds.ReadXml(reader)
                If (Not (ds.Tables("M_HtsB06x23")) Is Nothing) Then
                    MyBase.Tables.Add(New M_HtsB06x23DataTable(ds.Tables("M_HtsB06x23")))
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
            Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
            Me.tableM_HtsB06x23 = CType(MyBase.Tables("M_HtsB06x23"),M_HtsB06x23DataTable)
            If (initTable = true) Then
                If (Not (Me.tableM_HtsB06x23) Is Nothing) Then
                    Me.tableM_HtsB06x23.InitVars
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.DataSetName = "HtsB06x23Data"
            Me.Prefix = ""
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableM_HtsB06x23 = New M_HtsB06x23DataTable()
            MyBase.Tables.Add(Me.tableM_HtsB06x23)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeM_HtsB06x23() As Boolean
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
            Dim ds As HtsB06x23Data = New HtsB06x23Data()
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any.Namespace = ds.Namespace
            sequence.Items.Add(any)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Public Delegate Sub M_HtsB06x23RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x23RowChangeEvent)
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Global.System.Serializable(),  _
         Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class M_HtsB06x23DataTable
            Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x23Row)
            
            Private columnJimushoID As Global.System.Data.DataColumn
            
            Private columnNaibuID As Global.System.Data.DataColumn
            
            Private columnHojinTokiShutokugakuTotal As Global.System.Data.DataColumn
            
            Private columnHojinTokiTatemonoGaku As Global.System.Data.DataColumn
            
            Private columnHojinTokiTatemonoIgaiGaku As Global.System.Data.DataColumn
            
            Private columnHojinTokuteiChushoKigyosha As Global.System.Data.DataColumn
            
            Private columnHojinTokiKojoLimitBunshi As Global.System.Data.DataColumn
            
            Private columnHojinTokiKojoLimit As Global.System.Data.DataColumn
            
            Private columnHojinTokiKojoLimitKbn As Global.System.Data.DataColumn
            
            Private columnHojinTokiShotokuHojinzeigaku As Global.System.Data.DataColumn
            
            Private columnHojinTokiShotokuHojinzeigakuKbn As Global.System.Data.DataColumn
            
            Private columnHojinTokiKijungaku As Global.System.Data.DataColumn
            
            Private columnHojinTokizeiKojoKanogaku As Global.System.Data.DataColumn
            
            Private columnHojinTokiZeiChokaKoseigaku As Global.System.Data.DataColumn
            
            Private columnHojinTokiSpecialKojogaku As Global.System.Data.DataColumn
            
            Private columnHojinZenkiSashihikiKijunzangaku As Global.System.Data.DataColumn
            
            Private columnHojinZenkiKurikoshiKojoLimitgaku As Global.System.Data.DataColumn
            
            Private columnHojinZenkiTokikurikoshiKojoKanogaku As Global.System.Data.DataColumn
            
            Private columnHojinZenkiZeiChokaKoseigaku As Global.System.Data.DataColumn
            
            Private columnHojinZenkiSpecialKojogaku As Global.System.Data.DataColumn
            
            Private columnHojinSpecialKojogaku As Global.System.Data.DataColumn
            
            Private columnYokuki1JigyoNendoFrom As Global.System.Data.DataColumn
            
            Private columnYokuki1JigyoNendoTo As Global.System.Data.DataColumn
            
            Private columnYokuki1ZenkiKurikoshigaku As Global.System.Data.DataColumn
            
            Private columnYokuki1TokiKojoKanogaku As Global.System.Data.DataColumn
            
            Private columnYokuki2JigyoNendoFrom As Global.System.Data.DataColumn
            
            Private columnYokuki2JigyoNendoTo As Global.System.Data.DataColumn
            
            Private columnYokuki2ZenkiKurikoshigaku As Global.System.Data.DataColumn
            
            Private columnYokuki2TokiKojoKanogaku As Global.System.Data.DataColumn
            
            Private columnYokuki2YokukiKurikoshigakuSoto As Global.System.Data.DataColumn
            
            Private columnYokuki2YokukiKurikoshigaku As Global.System.Data.DataColumn
            
            Private columnYokukiSubTotalZenkiKurikoshigaku As Global.System.Data.DataColumn
            
            Private columnYokukiSubTotalTokiKojoKanogaku As Global.System.Data.DataColumn
            
            Private columnYokukiSubTotaYokukiKurikoshigaku As Global.System.Data.DataColumn
            
            Private columnYokukiTokiZenkiKurikoshigaku As Global.System.Data.DataColumn
            
            Private columnYokukiTokiTokiKojoKanogaku As Global.System.Data.DataColumn
            
            Private columnYokukiTokiYokukiKurikoshigakuSoto As Global.System.Data.DataColumn
            
            Private columnYokukiTokiYokukiKurikoshigaku As Global.System.Data.DataColumn
            
            Private columnYokukiTotalYokukiKurikoshigaku As Global.System.Data.DataColumn
            
            Private columnSetsubiGaiyo As Global.System.Data.DataColumn
            
            Private columnTeikyoGaku00603Kbn As Global.System.Data.DataColumn
            
            Private columnTeikyoGaku00720Kbn As Global.System.Data.DataColumn
            
            Private columnTeikyoGaku00721Kbn As Global.System.Data.DataColumn
            
            Private columnTeikyoGaku00722Kbn As Global.System.Data.DataColumn
            
            Private columnTeikyoGaku00723Kbn As Global.System.Data.DataColumn
            
            Private columnTeikyoGakuKonzaiKbn As Global.System.Data.DataColumn
            
            Private columnRowVersion As Global.System.Data.DataColumn
            
            Private columnLastUpdateUserID As Global.System.Data.DataColumn
            
            Private columnLastUpdateTime As Global.System.Data.DataColumn
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "M_HtsB06x23"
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
            Public ReadOnly Property HojinTokiShutokugakuTotalColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiShutokugakuTotal
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiTatemonoGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiTatemonoGaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiTatemonoIgaiGakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiTatemonoIgaiGaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokuteiChushoKigyoshaColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokuteiChushoKigyosha
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiKojoLimitBunshiColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiKojoLimitBunshi
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiKojoLimitColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiKojoLimit
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiKojoLimitKbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiKojoLimitKbn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiShotokuHojinzeigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiShotokuHojinzeigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiShotokuHojinzeigakuKbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiShotokuHojinzeigakuKbn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiKijungakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiKijungaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokizeiKojoKanogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokizeiKojoKanogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiZeiChokaKoseigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiZeiChokaKoseigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinTokiSpecialKojogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinTokiSpecialKojogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinZenkiSashihikiKijunzangakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinZenkiSashihikiKijunzangaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinZenkiKurikoshiKojoLimitgakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinZenkiKurikoshiKojoLimitgaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinZenkiTokikurikoshiKojoKanogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinZenkiTokikurikoshiKojoKanogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinZenkiZeiChokaKoseigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinZenkiZeiChokaKoseigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinZenkiSpecialKojogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinZenkiSpecialKojogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HojinSpecialKojogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnHojinSpecialKojogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki1JigyoNendoFromColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki1JigyoNendoFrom
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki1JigyoNendoToColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki1JigyoNendoTo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki1ZenkiKurikoshigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki1ZenkiKurikoshigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki1TokiKojoKanogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki1TokiKojoKanogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki2JigyoNendoFromColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki2JigyoNendoFrom
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki2JigyoNendoToColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki2JigyoNendoTo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki2ZenkiKurikoshigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki2ZenkiKurikoshigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki2TokiKojoKanogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki2TokiKojoKanogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki2YokukiKurikoshigakuSotoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki2YokukiKurikoshigakuSoto
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Yokuki2YokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokuki2YokukiKurikoshigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YokukiSubTotalZenkiKurikoshigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokukiSubTotalZenkiKurikoshigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YokukiSubTotalTokiKojoKanogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokukiSubTotalTokiKojoKanogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YokukiSubTotaYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokukiSubTotaYokukiKurikoshigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YokukiTokiZenkiKurikoshigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokukiTokiZenkiKurikoshigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YokukiTokiTokiKojoKanogakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokukiTokiTokiKojoKanogaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YokukiTokiYokukiKurikoshigakuSotoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokukiTokiYokukiKurikoshigakuSoto
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YokukiTokiYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokukiTokiYokukiKurikoshigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property YokukiTotalYokukiKurikoshigakuColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnYokukiTotalYokukiKurikoshigaku
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property SetsubiGaiyoColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnSetsubiGaiyo
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property TeikyoGaku00603KbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTeikyoGaku00603Kbn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property TeikyoGaku00720KbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTeikyoGaku00720Kbn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property TeikyoGaku00721KbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTeikyoGaku00721Kbn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property TeikyoGaku00722KbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTeikyoGaku00722Kbn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property TeikyoGaku00723KbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTeikyoGaku00723Kbn
                End Get
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property TeikyoGakuKonzaiKbnColumn() As Global.System.Data.DataColumn
                Get
                    Return Me.columnTeikyoGakuKonzaiKbn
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
            Public Default ReadOnly Property Item(ByVal index As Integer) As M_HtsB06x23Row
                Get
                    Return CType(Me.Rows(index),M_HtsB06x23Row)
                End Get
            End Property
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event M_HtsB06x23RowChanging As M_HtsB06x23RowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event M_HtsB06x23RowChanged As M_HtsB06x23RowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event M_HtsB06x23RowDeleting As M_HtsB06x23RowChangeEventHandler
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event M_HtsB06x23RowDeleted As M_HtsB06x23RowChangeEventHandler
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddM_HtsB06x23Row(ByVal row As M_HtsB06x23Row)
                Me.Rows.Add(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddM_HtsB06x23Row( _
                        ByVal JimushoID As String,  _
                        ByVal NaibuID As Integer,  _
                        ByVal HojinTokiShutokugakuTotal As Decimal,  _
                        ByVal HojinTokiTatemonoGaku As Decimal,  _
                        ByVal HojinTokiTatemonoIgaiGaku As Decimal,  _
                        ByVal HojinTokuteiChushoKigyosha As Decimal,  _
                        ByVal HojinTokiKojoLimitBunshi As String,  _
                        ByVal HojinTokiKojoLimit As Decimal,  _
                        ByVal HojinTokiKojoLimitKbn As Boolean,  _
                        ByVal HojinTokiShotokuHojinzeigaku As Decimal,  _
                        ByVal HojinTokiShotokuHojinzeigakuKbn As Boolean,  _
                        ByVal HojinTokiKijungaku As Decimal,  _
                        ByVal HojinTokizeiKojoKanogaku As Decimal,  _
                        ByVal HojinTokiZeiChokaKoseigaku As Decimal,  _
                        ByVal HojinTokiSpecialKojogaku As Decimal,  _
                        ByVal HojinZenkiSashihikiKijunzangaku As Decimal,  _
                        ByVal HojinZenkiKurikoshiKojoLimitgaku As Decimal,  _
                        ByVal HojinZenkiTokikurikoshiKojoKanogaku As Decimal,  _
                        ByVal HojinZenkiZeiChokaKoseigaku As Decimal,  _
                        ByVal HojinZenkiSpecialKojogaku As Decimal,  _
                        ByVal HojinSpecialKojogaku As Decimal,  _
                        ByVal Yokuki1JigyoNendoFrom As Date,  _
                        ByVal Yokuki1JigyoNendoTo As Date,  _
                        ByVal Yokuki1ZenkiKurikoshigaku As Decimal,  _
                        ByVal Yokuki1TokiKojoKanogaku As Decimal,  _
                        ByVal Yokuki2JigyoNendoFrom As Date,  _
                        ByVal Yokuki2JigyoNendoTo As Date,  _
                        ByVal Yokuki2ZenkiKurikoshigaku As Decimal,  _
                        ByVal Yokuki2TokiKojoKanogaku As Decimal,  _
                        ByVal Yokuki2YokukiKurikoshigakuSoto As Decimal,  _
                        ByVal Yokuki2YokukiKurikoshigaku As Decimal,  _
                        ByVal YokukiSubTotalZenkiKurikoshigaku As Decimal,  _
                        ByVal YokukiSubTotalTokiKojoKanogaku As Decimal,  _
                        ByVal YokukiSubTotaYokukiKurikoshigaku As Decimal,  _
                        ByVal YokukiTokiZenkiKurikoshigaku As Decimal,  _
                        ByVal YokukiTokiTokiKojoKanogaku As Decimal,  _
                        ByVal YokukiTokiYokukiKurikoshigakuSoto As Decimal,  _
                        ByVal YokukiTokiYokukiKurikoshigaku As Decimal,  _
                        ByVal YokukiTotalYokukiKurikoshigaku As Decimal,  _
                        ByVal SetsubiGaiyo As String,  _
                        ByVal TeikyoGaku00603Kbn As Boolean,  _
                        ByVal TeikyoGaku00720Kbn As Boolean,  _
                        ByVal TeikyoGaku00721Kbn As Boolean,  _
                        ByVal TeikyoGaku00722Kbn As Boolean,  _
                        ByVal TeikyoGaku00723Kbn As Boolean,  _
                        ByVal TeikyoGakuKonzaiKbn As Boolean,  _
                        ByVal RowVersion() As Byte,  _
                        ByVal LastUpdateUserID As String,  _
                        ByVal LastUpdateTime As Date) As M_HtsB06x23Row
                Dim rowM_HtsB06x23Row As M_HtsB06x23Row = CType(Me.NewRow,M_HtsB06x23Row)
                Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, HojinTokiShutokugakuTotal, HojinTokiTatemonoGaku, HojinTokiTatemonoIgaiGaku, HojinTokuteiChushoKigyosha, HojinTokiKojoLimitBunshi, HojinTokiKojoLimit, HojinTokiKojoLimitKbn, HojinTokiShotokuHojinzeigaku, HojinTokiShotokuHojinzeigakuKbn, HojinTokiKijungaku, HojinTokizeiKojoKanogaku, HojinTokiZeiChokaKoseigaku, HojinTokiSpecialKojogaku, HojinZenkiSashihikiKijunzangaku, HojinZenkiKurikoshiKojoLimitgaku, HojinZenkiTokikurikoshiKojoKanogaku, HojinZenkiZeiChokaKoseigaku, HojinZenkiSpecialKojogaku, HojinSpecialKojogaku, Yokuki1JigyoNendoFrom, Yokuki1JigyoNendoTo, Yokuki1ZenkiKurikoshigaku, Yokuki1TokiKojoKanogaku, Yokuki2JigyoNendoFrom, Yokuki2JigyoNendoTo, Yokuki2ZenkiKurikoshigaku, Yokuki2TokiKojoKanogaku, Yokuki2YokukiKurikoshigakuSoto, Yokuki2YokukiKurikoshigaku, YokukiSubTotalZenkiKurikoshigaku, YokukiSubTotalTokiKojoKanogaku, YokukiSubTotaYokukiKurikoshigaku, YokukiTokiZenkiKurikoshigaku, YokukiTokiTokiKojoKanogaku, YokukiTokiYokukiKurikoshigakuSoto, YokukiTokiYokukiKurikoshigaku, YokukiTotalYokukiKurikoshigaku, SetsubiGaiyo, TeikyoGaku00603Kbn, TeikyoGaku00720Kbn, TeikyoGaku00721Kbn, TeikyoGaku00722Kbn, TeikyoGaku00723Kbn, TeikyoGakuKonzaiKbn, RowVersion, LastUpdateUserID, LastUpdateTime}
                rowM_HtsB06x23Row.ItemArray = columnValuesArray
                Me.Rows.Add(rowM_HtsB06x23Row)
                Return rowM_HtsB06x23Row
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As M_HtsB06x23Row
                Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),M_HtsB06x23Row)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As Global.System.Data.DataTable
                Dim cln As M_HtsB06x23DataTable = CType(MyBase.Clone,M_HtsB06x23DataTable)
                cln.InitVars
                Return cln
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
                Return New M_HtsB06x23DataTable()
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnJimushoID = MyBase.Columns("JimushoID")
                Me.columnNaibuID = MyBase.Columns("NaibuID")
                Me.columnHojinTokiShutokugakuTotal = MyBase.Columns("HojinTokiShutokugakuTotal")
                Me.columnHojinTokiTatemonoGaku = MyBase.Columns("HojinTokiTatemonoGaku")
                Me.columnHojinTokiTatemonoIgaiGaku = MyBase.Columns("HojinTokiTatemonoIgaiGaku")
                Me.columnHojinTokuteiChushoKigyosha = MyBase.Columns("HojinTokuteiChushoKigyosha")
                Me.columnHojinTokiKojoLimitBunshi = MyBase.Columns("HojinTokiKojoLimitBunshi")
                Me.columnHojinTokiKojoLimit = MyBase.Columns("HojinTokiKojoLimit")
                Me.columnHojinTokiKojoLimitKbn = MyBase.Columns("HojinTokiKojoLimitKbn")
                Me.columnHojinTokiShotokuHojinzeigaku = MyBase.Columns("HojinTokiShotokuHojinzeigaku")
                Me.columnHojinTokiShotokuHojinzeigakuKbn = MyBase.Columns("HojinTokiShotokuHojinzeigakuKbn")
                Me.columnHojinTokiKijungaku = MyBase.Columns("HojinTokiKijungaku")
                Me.columnHojinTokizeiKojoKanogaku = MyBase.Columns("HojinTokizeiKojoKanogaku")
                Me.columnHojinTokiZeiChokaKoseigaku = MyBase.Columns("HojinTokiZeiChokaKoseigaku")
                Me.columnHojinTokiSpecialKojogaku = MyBase.Columns("HojinTokiSpecialKojogaku")
                Me.columnHojinZenkiSashihikiKijunzangaku = MyBase.Columns("HojinZenkiSashihikiKijunzangaku")
                Me.columnHojinZenkiKurikoshiKojoLimitgaku = MyBase.Columns("HojinZenkiKurikoshiKojoLimitgaku")
                Me.columnHojinZenkiTokikurikoshiKojoKanogaku = MyBase.Columns("HojinZenkiTokikurikoshiKojoKanogaku")
                Me.columnHojinZenkiZeiChokaKoseigaku = MyBase.Columns("HojinZenkiZeiChokaKoseigaku")
                Me.columnHojinZenkiSpecialKojogaku = MyBase.Columns("HojinZenkiSpecialKojogaku")
                Me.columnHojinSpecialKojogaku = MyBase.Columns("HojinSpecialKojogaku")
                Me.columnYokuki1JigyoNendoFrom = MyBase.Columns("Yokuki1JigyoNendoFrom")
                Me.columnYokuki1JigyoNendoTo = MyBase.Columns("Yokuki1JigyoNendoTo")
                Me.columnYokuki1ZenkiKurikoshigaku = MyBase.Columns("Yokuki1ZenkiKurikoshigaku")
                Me.columnYokuki1TokiKojoKanogaku = MyBase.Columns("Yokuki1TokiKojoKanogaku")
                Me.columnYokuki2JigyoNendoFrom = MyBase.Columns("Yokuki2JigyoNendoFrom")
                Me.columnYokuki2JigyoNendoTo = MyBase.Columns("Yokuki2JigyoNendoTo")
                Me.columnYokuki2ZenkiKurikoshigaku = MyBase.Columns("Yokuki2ZenkiKurikoshigaku")
                Me.columnYokuki2TokiKojoKanogaku = MyBase.Columns("Yokuki2TokiKojoKanogaku")
                Me.columnYokuki2YokukiKurikoshigakuSoto = MyBase.Columns("Yokuki2YokukiKurikoshigakuSoto")
                Me.columnYokuki2YokukiKurikoshigaku = MyBase.Columns("Yokuki2YokukiKurikoshigaku")
                Me.columnYokukiSubTotalZenkiKurikoshigaku = MyBase.Columns("YokukiSubTotalZenkiKurikoshigaku")
                Me.columnYokukiSubTotalTokiKojoKanogaku = MyBase.Columns("YokukiSubTotalTokiKojoKanogaku")
                Me.columnYokukiSubTotaYokukiKurikoshigaku = MyBase.Columns("YokukiSubTotaYokukiKurikoshigaku")
                Me.columnYokukiTokiZenkiKurikoshigaku = MyBase.Columns("YokukiTokiZenkiKurikoshigaku")
                Me.columnYokukiTokiTokiKojoKanogaku = MyBase.Columns("YokukiTokiTokiKojoKanogaku")
                Me.columnYokukiTokiYokukiKurikoshigakuSoto = MyBase.Columns("YokukiTokiYokukiKurikoshigakuSoto")
                Me.columnYokukiTokiYokukiKurikoshigaku = MyBase.Columns("YokukiTokiYokukiKurikoshigaku")
                Me.columnYokukiTotalYokukiKurikoshigaku = MyBase.Columns("YokukiTotalYokukiKurikoshigaku")
                Me.columnSetsubiGaiyo = MyBase.Columns("SetsubiGaiyo")
                Me.columnTeikyoGaku00603Kbn = MyBase.Columns("TeikyoGaku00603Kbn")
                Me.columnTeikyoGaku00720Kbn = MyBase.Columns("TeikyoGaku00720Kbn")
                Me.columnTeikyoGaku00721Kbn = MyBase.Columns("TeikyoGaku00721Kbn")
                Me.columnTeikyoGaku00722Kbn = MyBase.Columns("TeikyoGaku00722Kbn")
                Me.columnTeikyoGaku00723Kbn = MyBase.Columns("TeikyoGaku00723Kbn")
                Me.columnTeikyoGakuKonzaiKbn = MyBase.Columns("TeikyoGakuKonzaiKbn")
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
                Me.columnHojinTokiShutokugakuTotal = New Global.System.Data.DataColumn("HojinTokiShutokugakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiShutokugakuTotal)
                Me.columnHojinTokiTatemonoGaku = New Global.System.Data.DataColumn("HojinTokiTatemonoGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiTatemonoGaku)
                Me.columnHojinTokiTatemonoIgaiGaku = New Global.System.Data.DataColumn("HojinTokiTatemonoIgaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiTatemonoIgaiGaku)
                Me.columnHojinTokuteiChushoKigyosha = New Global.System.Data.DataColumn("HojinTokuteiChushoKigyosha", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokuteiChushoKigyosha)
                Me.columnHojinTokiKojoLimitBunshi = New Global.System.Data.DataColumn("HojinTokiKojoLimitBunshi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiKojoLimitBunshi)
                Me.columnHojinTokiKojoLimit = New Global.System.Data.DataColumn("HojinTokiKojoLimit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiKojoLimit)
                Me.columnHojinTokiKojoLimitKbn = New Global.System.Data.DataColumn("HojinTokiKojoLimitKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiKojoLimitKbn)
                Me.columnHojinTokiShotokuHojinzeigaku = New Global.System.Data.DataColumn("HojinTokiShotokuHojinzeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiShotokuHojinzeigaku)
                Me.columnHojinTokiShotokuHojinzeigakuKbn = New Global.System.Data.DataColumn("HojinTokiShotokuHojinzeigakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiShotokuHojinzeigakuKbn)
                Me.columnHojinTokiKijungaku = New Global.System.Data.DataColumn("HojinTokiKijungaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiKijungaku)
                Me.columnHojinTokizeiKojoKanogaku = New Global.System.Data.DataColumn("HojinTokizeiKojoKanogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokizeiKojoKanogaku)
                Me.columnHojinTokiZeiChokaKoseigaku = New Global.System.Data.DataColumn("HojinTokiZeiChokaKoseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiZeiChokaKoseigaku)
                Me.columnHojinTokiSpecialKojogaku = New Global.System.Data.DataColumn("HojinTokiSpecialKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinTokiSpecialKojogaku)
                Me.columnHojinZenkiSashihikiKijunzangaku = New Global.System.Data.DataColumn("HojinZenkiSashihikiKijunzangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinZenkiSashihikiKijunzangaku)
                Me.columnHojinZenkiKurikoshiKojoLimitgaku = New Global.System.Data.DataColumn("HojinZenkiKurikoshiKojoLimitgaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinZenkiKurikoshiKojoLimitgaku)
                Me.columnHojinZenkiTokikurikoshiKojoKanogaku = New Global.System.Data.DataColumn("HojinZenkiTokikurikoshiKojoKanogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinZenkiTokikurikoshiKojoKanogaku)
                Me.columnHojinZenkiZeiChokaKoseigaku = New Global.System.Data.DataColumn("HojinZenkiZeiChokaKoseigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinZenkiZeiChokaKoseigaku)
                Me.columnHojinZenkiSpecialKojogaku = New Global.System.Data.DataColumn("HojinZenkiSpecialKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinZenkiSpecialKojogaku)
                Me.columnHojinSpecialKojogaku = New Global.System.Data.DataColumn("HojinSpecialKojogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnHojinSpecialKojogaku)
                Me.columnYokuki1JigyoNendoFrom = New Global.System.Data.DataColumn("Yokuki1JigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki1JigyoNendoFrom)
                Me.columnYokuki1JigyoNendoTo = New Global.System.Data.DataColumn("Yokuki1JigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki1JigyoNendoTo)
                Me.columnYokuki1ZenkiKurikoshigaku = New Global.System.Data.DataColumn("Yokuki1ZenkiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki1ZenkiKurikoshigaku)
                Me.columnYokuki1TokiKojoKanogaku = New Global.System.Data.DataColumn("Yokuki1TokiKojoKanogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki1TokiKojoKanogaku)
                Me.columnYokuki2JigyoNendoFrom = New Global.System.Data.DataColumn("Yokuki2JigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki2JigyoNendoFrom)
                Me.columnYokuki2JigyoNendoTo = New Global.System.Data.DataColumn("Yokuki2JigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki2JigyoNendoTo)
                Me.columnYokuki2ZenkiKurikoshigaku = New Global.System.Data.DataColumn("Yokuki2ZenkiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki2ZenkiKurikoshigaku)
                Me.columnYokuki2TokiKojoKanogaku = New Global.System.Data.DataColumn("Yokuki2TokiKojoKanogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki2TokiKojoKanogaku)
                Me.columnYokuki2YokukiKurikoshigakuSoto = New Global.System.Data.DataColumn("Yokuki2YokukiKurikoshigakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki2YokukiKurikoshigakuSoto)
                Me.columnYokuki2YokukiKurikoshigaku = New Global.System.Data.DataColumn("Yokuki2YokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokuki2YokukiKurikoshigaku)
                Me.columnYokukiSubTotalZenkiKurikoshigaku = New Global.System.Data.DataColumn("YokukiSubTotalZenkiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokukiSubTotalZenkiKurikoshigaku)
                Me.columnYokukiSubTotalTokiKojoKanogaku = New Global.System.Data.DataColumn("YokukiSubTotalTokiKojoKanogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokukiSubTotalTokiKojoKanogaku)
                Me.columnYokukiSubTotaYokukiKurikoshigaku = New Global.System.Data.DataColumn("YokukiSubTotaYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokukiSubTotaYokukiKurikoshigaku)
                Me.columnYokukiTokiZenkiKurikoshigaku = New Global.System.Data.DataColumn("YokukiTokiZenkiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokukiTokiZenkiKurikoshigaku)
                Me.columnYokukiTokiTokiKojoKanogaku = New Global.System.Data.DataColumn("YokukiTokiTokiKojoKanogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokukiTokiTokiKojoKanogaku)
                Me.columnYokukiTokiYokukiKurikoshigakuSoto = New Global.System.Data.DataColumn("YokukiTokiYokukiKurikoshigakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokukiTokiYokukiKurikoshigakuSoto)
                Me.columnYokukiTokiYokukiKurikoshigaku = New Global.System.Data.DataColumn("YokukiTokiYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokukiTokiYokukiKurikoshigaku)
                Me.columnYokukiTotalYokukiKurikoshigaku = New Global.System.Data.DataColumn("YokukiTotalYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYokukiTotalYokukiKurikoshigaku)
                Me.columnSetsubiGaiyo = New Global.System.Data.DataColumn("SetsubiGaiyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSetsubiGaiyo)
                Me.columnTeikyoGaku00603Kbn = New Global.System.Data.DataColumn("TeikyoGaku00603Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTeikyoGaku00603Kbn)
                Me.columnTeikyoGaku00720Kbn = New Global.System.Data.DataColumn("TeikyoGaku00720Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTeikyoGaku00720Kbn)
                Me.columnTeikyoGaku00721Kbn = New Global.System.Data.DataColumn("TeikyoGaku00721Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTeikyoGaku00721Kbn)
                Me.columnTeikyoGaku00722Kbn = New Global.System.Data.DataColumn("TeikyoGaku00722Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTeikyoGaku00722Kbn)
                Me.columnTeikyoGaku00723Kbn = New Global.System.Data.DataColumn("TeikyoGaku00723Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTeikyoGaku00723Kbn)
                Me.columnTeikyoGakuKonzaiKbn = New Global.System.Data.DataColumn("TeikyoGakuKonzaiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTeikyoGakuKonzaiKbn)
                Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(System.Byte()), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRowVersion)
                Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastUpdateUserID)
                Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLastUpdateTime)
                Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
                Me.columnJimushoID.AllowDBNull = false
                Me.columnNaibuID.AllowDBNull = false
                Me.CaseSensitive = true
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewM_HtsB06x23Row() As M_HtsB06x23Row
                Return CType(Me.NewRow,M_HtsB06x23Row)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
                Return New M_HtsB06x23Row(builder)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As Global.System.Type
                Return GetType(M_HtsB06x23Row)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent M_HtsB06x23RowChanged(Me, New M_HtsB06x23RowChangeEvent(CType(e.Row,M_HtsB06x23Row), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent M_HtsB06x23RowChanging(Me, New M_HtsB06x23RowChangeEvent(CType(e.Row,M_HtsB06x23Row), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent M_HtsB06x23RowDeleted(Me, New M_HtsB06x23RowChangeEvent(CType(e.Row,M_HtsB06x23Row), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent M_HtsB06x23RowDeleting(Me, New M_HtsB06x23RowChangeEvent(CType(e.Row,M_HtsB06x23Row), e.Action))
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveM_HtsB06x23Row(ByVal row As M_HtsB06x23Row)
                Me.Rows.Remove(row)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
                Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
                Dim ds As HtsB06x23Data = New HtsB06x23Data()
                Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "M_HtsB06x23DataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                    Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Public Class M_HtsB06x23Row
            Inherits Global.System.Data.DataRow
            
            Private tableM_HtsB06x23 As M_HtsB06x23DataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.new(rb)
                Me.tableM_HtsB06x23 = CType(Me.Table,M_HtsB06x23DataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NJimushoID() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.JimushoIDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.JimushoIDColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property JimushoID() As String
                Get
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x23.JimushoIDColumn.ColumnName))
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.JimushoIDColumn.ColumnName) = value 
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NNaibuID() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.NaibuIDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.NaibuIDColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property NaibuID() As Integer
                Get
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x23.NaibuIDColumn.ColumnName))
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.NaibuIDColumn.ColumnName) = value 
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiShutokugakuTotal() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiShutokugakuTotalColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiShutokugakuTotalColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiShutokugakuTotal() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokiShutokugakuTotalColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiShutokugakuTotal' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiShutokugakuTotalColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiTatemonoGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiTatemonoGakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiTatemonoGakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiTatemonoGaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokiTatemonoGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiTatemonoGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiTatemonoGakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiTatemonoIgaiGaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiTatemonoIgaiGakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiTatemonoIgaiGakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiTatemonoIgaiGaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokiTatemonoIgaiGakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiTatemonoIgaiGaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiTatemonoIgaiGakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokuteiChushoKigyosha() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokuteiChushoKigyoshaColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokuteiChushoKigyoshaColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokuteiChushoKigyosha() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokuteiChushoKigyoshaColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokuteiChushoKigyosha' の値は DBNull "& _ 
                                "です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokuteiChushoKigyoshaColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiKojoLimitBunshi() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitBunshiColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitBunshiColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiKojoLimitBunshi() As String
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitBunshiColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiKojoLimitBunshi' の値は DBNull です"& _ 
                                "。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitBunshiColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiKojoLimit() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiKojoLimit() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiKojoLimit' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiKojoLimitKbn() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitKbnColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiKojoLimitKbn() As Boolean
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiKojoLimitKbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitKbnColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiShotokuHojinzeigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiShotokuHojinzeigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiShotokuHojinzeigaku' の値は DBNu"& _ 
                                "ll です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiShotokuHojinzeigakuKbn() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuKbnColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiShotokuHojinzeigakuKbn() As Boolean
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiShotokuHojinzeigakuKbn' の値は D"& _ 
                                "BNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuKbnColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiKijungaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiKijungakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiKijungakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiKijungaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokiKijungakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiKijungaku' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiKijungakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokizeiKojoKanogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokizeiKojoKanogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokizeiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokizeiKojoKanogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokizeiKojoKanogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokizeiKojoKanogaku' の値は DBNull で"& _ 
                                "す。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokizeiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiZeiChokaKoseigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiZeiChokaKoseigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiZeiChokaKoseigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiZeiChokaKoseigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokiZeiChokaKoseigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiZeiChokaKoseigaku' の値は DBNull "& _ 
                                "です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiZeiChokaKoseigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinTokiSpecialKojogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinTokiSpecialKojogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiSpecialKojogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinTokiSpecialKojogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinTokiSpecialKojogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinTokiSpecialKojogaku' の値は DBNull で"& _ 
                                "す。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinTokiSpecialKojogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinZenkiSashihikiKijunzangaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinZenkiSashihikiKijunzangakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiSashihikiKijunzangakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinZenkiSashihikiKijunzangaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinZenkiSashihikiKijunzangakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinZenkiSashihikiKijunzangaku' の値は DB"& _ 
                                "Null です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiSashihikiKijunzangakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinZenkiKurikoshiKojoLimitgaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinZenkiKurikoshiKojoLimitgakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiKurikoshiKojoLimitgakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinZenkiKurikoshiKojoLimitgaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinZenkiKurikoshiKojoLimitgakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinZenkiKurikoshiKojoLimitgaku' の値は D"& _ 
                                "BNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiKurikoshiKojoLimitgakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinZenkiTokikurikoshiKojoKanogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinZenkiTokikurikoshiKojoKanogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiTokikurikoshiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinZenkiTokikurikoshiKojoKanogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinZenkiTokikurikoshiKojoKanogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinZenkiTokikurikoshiKojoKanogaku' の値"& _ 
                                "は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiTokikurikoshiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinZenkiZeiChokaKoseigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinZenkiZeiChokaKoseigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiZeiChokaKoseigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinZenkiZeiChokaKoseigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinZenkiZeiChokaKoseigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinZenkiZeiChokaKoseigaku' の値は DBN"& _ 
                                "ull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiZeiChokaKoseigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinZenkiSpecialKojogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinZenkiSpecialKojogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiSpecialKojogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinZenkiSpecialKojogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinZenkiSpecialKojogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinZenkiSpecialKojogaku' の値は DBNull "& _ 
                                "です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinZenkiSpecialKojogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NHojinSpecialKojogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.HojinSpecialKojogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinSpecialKojogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property HojinSpecialKojogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.HojinSpecialKojogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'HojinSpecialKojogaku' の値は DBNull です"& _ 
                                "。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.HojinSpecialKojogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki1JigyoNendoFrom() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoFromColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoFromColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki1JigyoNendoFrom() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoFromColumn.ColumnName),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki1JigyoNendoFrom' の値は DBNull で"& _ 
                                "す。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoFromColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki1JigyoNendoTo() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoToColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoToColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki1JigyoNendoTo() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoToColumn.ColumnName),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki1JigyoNendoTo' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoToColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki1ZenkiKurikoshigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki1ZenkiKurikoshigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki1ZenkiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki1ZenkiKurikoshigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.Yokuki1ZenkiKurikoshigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki1ZenkiKurikoshigaku' の値は DBNull"& _ 
                                " です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki1ZenkiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki1TokiKojoKanogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki1TokiKojoKanogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki1TokiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki1TokiKojoKanogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.Yokuki1TokiKojoKanogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki1TokiKojoKanogaku' の値は DBNull で"& _ 
                                "す。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki1TokiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki2JigyoNendoFrom() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoFromColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoFromColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki2JigyoNendoFrom() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoFromColumn.ColumnName),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki2JigyoNendoFrom' の値は DBNull で"& _ 
                                "す。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoFromColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki2JigyoNendoTo() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoToColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoToColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki2JigyoNendoTo() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoToColumn.ColumnName),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki2JigyoNendoTo' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoToColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki2ZenkiKurikoshigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki2ZenkiKurikoshigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2ZenkiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki2ZenkiKurikoshigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.Yokuki2ZenkiKurikoshigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki2ZenkiKurikoshigaku' の値は DBNull"& _ 
                                " です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2ZenkiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki2TokiKojoKanogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki2TokiKojoKanogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2TokiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki2TokiKojoKanogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.Yokuki2TokiKojoKanogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki2TokiKojoKanogaku' の値は DBNull で"& _ 
                                "す。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2TokiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki2YokukiKurikoshigakuSoto() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuSotoColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuSotoColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki2YokukiKurikoshigakuSoto() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuSotoColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki2YokukiKurikoshigakuSoto' の値は DBNu"& _ 
                                "ll です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuSotoColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokuki2YokukiKurikoshigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property Yokuki2YokukiKurikoshigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'Yokuki2YokukiKurikoshigaku' の値は DBNull "& _ 
                                "です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokukiSubTotalZenkiKurikoshigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.YokukiSubTotalZenkiKurikoshigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiSubTotalZenkiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property YokukiSubTotalZenkiKurikoshigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.YokukiSubTotalZenkiKurikoshigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'YokukiSubTotalZenkiKurikoshigaku' の値は DB"& _ 
                                "Null です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiSubTotalZenkiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokukiSubTotalTokiKojoKanogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.YokukiSubTotalTokiKojoKanogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiSubTotalTokiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property YokukiSubTotalTokiKojoKanogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.YokukiSubTotalTokiKojoKanogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'YokukiSubTotalTokiKojoKanogaku' の値は D"& _ 
                                "BNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiSubTotalTokiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokukiSubTotaYokukiKurikoshigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.YokukiSubTotaYokukiKurikoshigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiSubTotaYokukiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property YokukiSubTotaYokukiKurikoshigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.YokukiSubTotaYokukiKurikoshigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'YokukiSubTotaYokukiKurikoshigaku' の値は"& _ 
                                " DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiSubTotaYokukiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokukiTokiZenkiKurikoshigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.YokukiTokiZenkiKurikoshigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTokiZenkiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property YokukiTokiZenkiKurikoshigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.YokukiTokiZenkiKurikoshigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'YokukiTokiZenkiKurikoshigaku' の値は DBNu"& _ 
                                "ll です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTokiZenkiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokukiTokiTokiKojoKanogaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.YokukiTokiTokiKojoKanogakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTokiTokiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property YokukiTokiTokiKojoKanogaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.YokukiTokiTokiKojoKanogakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'YokukiTokiTokiKojoKanogaku' の値は DBNu"& _ 
                                "ll です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTokiTokiKojoKanogakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokukiTokiYokukiKurikoshigakuSoto() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuSotoColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuSotoColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property YokukiTokiYokukiKurikoshigakuSoto() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuSotoColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'YokukiTokiYokukiKurikoshigakuSoto' の値は "& _ 
                                "DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuSotoColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokukiTokiYokukiKurikoshigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property YokukiTokiYokukiKurikoshigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'YokukiTokiYokukiKurikoshigaku' の値は DB"& _ 
                                "Null です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NYokukiTotalYokukiKurikoshigaku() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.YokukiTotalYokukiKurikoshigakuColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTotalYokukiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property YokukiTotalYokukiKurikoshigaku() As Decimal
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x23.YokukiTotalYokukiKurikoshigakuColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'YokukiTotalYokukiKurikoshigaku' の値は DB"& _ 
                                "Null です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.YokukiTotalYokukiKurikoshigakuColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NSetsubiGaiyo() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.SetsubiGaiyoColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.SetsubiGaiyoColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property SetsubiGaiyo() As String
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x23.SetsubiGaiyoColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'SetsubiGaiyo' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.SetsubiGaiyoColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NTeikyoGaku00603Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.TeikyoGaku00603KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00603KbnColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property TeikyoGaku00603Kbn() As Boolean
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x23.TeikyoGaku00603KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'TeikyoGaku00603Kbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00603KbnColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NTeikyoGaku00720Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.TeikyoGaku00720KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00720KbnColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property TeikyoGaku00720Kbn() As Boolean
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x23.TeikyoGaku00720KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'TeikyoGaku00720Kbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00720KbnColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NTeikyoGaku00721Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.TeikyoGaku00721KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00721KbnColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property TeikyoGaku00721Kbn() As Boolean
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x23.TeikyoGaku00721KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'TeikyoGaku00721Kbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00721KbnColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NTeikyoGaku00722Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.TeikyoGaku00722KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00722KbnColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property TeikyoGaku00722Kbn() As Boolean
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x23.TeikyoGaku00722KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'TeikyoGaku00722Kbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00722KbnColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NTeikyoGaku00723Kbn() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.TeikyoGaku00723KbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00723KbnColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property TeikyoGaku00723Kbn() As Boolean
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x23.TeikyoGaku00723KbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'TeikyoGaku00723Kbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGaku00723KbnColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NTeikyoGakuKonzaiKbn() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.TeikyoGakuKonzaiKbnColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGakuKonzaiKbnColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property TeikyoGakuKonzaiKbn() As Boolean
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB06x23.TeikyoGakuKonzaiKbnColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'TeikyoGakuKonzaiKbn' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.TeikyoGakuKonzaiKbnColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NRowVersion() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.RowVersionColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.RowVersionColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property RowVersion() As Byte()
                Get
                    Try 
                        Return CType(Me(Me.tableM_HtsB06x23.RowVersionColumn.ColumnName),Byte())
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'RowVersion' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.RowVersionColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NLastUpdateUserID() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.LastUpdateUserIDColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.LastUpdateUserIDColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property LastUpdateUserID() As String
                Get
                    Try 
                        Return Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x23.LastUpdateUserIDColumn.ColumnName))
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.LastUpdateUserIDColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NLastUpdateTime() As Object
                Get
                    Return Me(Me.tableM_HtsB06x23.LastUpdateTimeColumn.ColumnName)
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.LastUpdateTimeColumn.ColumnName) = value
                End Set
            End Property
            
            Public Property LastUpdateTime() As Date
                Get
                    Try 
                        Return CType(Me(Me.tableM_HtsB06x23.LastUpdateTimeColumn.ColumnName),Date)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x23' にある列 'LastUpdateTime' の値は DBNull です。", e)
                    End Try
                End Get
                Set
                    Me(Me.tableM_HtsB06x23.LastUpdateTimeColumn.ColumnName) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiShutokugakuTotalNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiShutokugakuTotalColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiShutokugakuTotalNull()
                Me(Me.tableM_HtsB06x23.HojinTokiShutokugakuTotalColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiTatemonoGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiTatemonoGakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiTatemonoGakuNull()
                Me(Me.tableM_HtsB06x23.HojinTokiTatemonoGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiTatemonoIgaiGakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiTatemonoIgaiGakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiTatemonoIgaiGakuNull()
                Me(Me.tableM_HtsB06x23.HojinTokiTatemonoIgaiGakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokuteiChushoKigyoshaNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokuteiChushoKigyoshaColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokuteiChushoKigyoshaNull()
                Me(Me.tableM_HtsB06x23.HojinTokuteiChushoKigyoshaColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiKojoLimitBunshiNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiKojoLimitBunshiColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiKojoLimitBunshiNull()
                Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitBunshiColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiKojoLimitNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiKojoLimitColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiKojoLimitNull()
                Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiKojoLimitKbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiKojoLimitKbnColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiKojoLimitKbnNull()
                Me(Me.tableM_HtsB06x23.HojinTokiKojoLimitKbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiShotokuHojinzeigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiShotokuHojinzeigakuNull()
                Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiShotokuHojinzeigakuKbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuKbnColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiShotokuHojinzeigakuKbnNull()
                Me(Me.tableM_HtsB06x23.HojinTokiShotokuHojinzeigakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiKijungakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiKijungakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiKijungakuNull()
                Me(Me.tableM_HtsB06x23.HojinTokiKijungakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokizeiKojoKanogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokizeiKojoKanogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokizeiKojoKanogakuNull()
                Me(Me.tableM_HtsB06x23.HojinTokizeiKojoKanogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiZeiChokaKoseigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiZeiChokaKoseigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiZeiChokaKoseigakuNull()
                Me(Me.tableM_HtsB06x23.HojinTokiZeiChokaKoseigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinTokiSpecialKojogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinTokiSpecialKojogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinTokiSpecialKojogakuNull()
                Me(Me.tableM_HtsB06x23.HojinTokiSpecialKojogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinZenkiSashihikiKijunzangakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinZenkiSashihikiKijunzangakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinZenkiSashihikiKijunzangakuNull()
                Me(Me.tableM_HtsB06x23.HojinZenkiSashihikiKijunzangakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinZenkiKurikoshiKojoLimitgakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinZenkiKurikoshiKojoLimitgakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinZenkiKurikoshiKojoLimitgakuNull()
                Me(Me.tableM_HtsB06x23.HojinZenkiKurikoshiKojoLimitgakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinZenkiTokikurikoshiKojoKanogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinZenkiTokikurikoshiKojoKanogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinZenkiTokikurikoshiKojoKanogakuNull()
                Me(Me.tableM_HtsB06x23.HojinZenkiTokikurikoshiKojoKanogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinZenkiZeiChokaKoseigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinZenkiZeiChokaKoseigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinZenkiZeiChokaKoseigakuNull()
                Me(Me.tableM_HtsB06x23.HojinZenkiZeiChokaKoseigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinZenkiSpecialKojogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinZenkiSpecialKojogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinZenkiSpecialKojogakuNull()
                Me(Me.tableM_HtsB06x23.HojinZenkiSpecialKojogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsHojinSpecialKojogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.HojinSpecialKojogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetHojinSpecialKojogakuNull()
                Me(Me.tableM_HtsB06x23.HojinSpecialKojogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki1JigyoNendoFromNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki1JigyoNendoFromColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki1JigyoNendoFromNull()
                Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki1JigyoNendoToNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki1JigyoNendoToColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki1JigyoNendoToNull()
                Me(Me.tableM_HtsB06x23.Yokuki1JigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki1ZenkiKurikoshigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki1ZenkiKurikoshigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki1ZenkiKurikoshigakuNull()
                Me(Me.tableM_HtsB06x23.Yokuki1ZenkiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki1TokiKojoKanogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki1TokiKojoKanogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki1TokiKojoKanogakuNull()
                Me(Me.tableM_HtsB06x23.Yokuki1TokiKojoKanogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki2JigyoNendoFromNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki2JigyoNendoFromColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki2JigyoNendoFromNull()
                Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoFromColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki2JigyoNendoToNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki2JigyoNendoToColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki2JigyoNendoToNull()
                Me(Me.tableM_HtsB06x23.Yokuki2JigyoNendoToColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki2ZenkiKurikoshigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki2ZenkiKurikoshigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki2ZenkiKurikoshigakuNull()
                Me(Me.tableM_HtsB06x23.Yokuki2ZenkiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki2TokiKojoKanogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki2TokiKojoKanogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki2TokiKojoKanogakuNull()
                Me(Me.tableM_HtsB06x23.Yokuki2TokiKojoKanogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki2YokukiKurikoshigakuSotoNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuSotoColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki2YokukiKurikoshigakuSotoNull()
                Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokuki2YokukiKurikoshigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokuki2YokukiKurikoshigakuNull()
                Me(Me.tableM_HtsB06x23.Yokuki2YokukiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokukiSubTotalZenkiKurikoshigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.YokukiSubTotalZenkiKurikoshigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokukiSubTotalZenkiKurikoshigakuNull()
                Me(Me.tableM_HtsB06x23.YokukiSubTotalZenkiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokukiSubTotalTokiKojoKanogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.YokukiSubTotalTokiKojoKanogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokukiSubTotalTokiKojoKanogakuNull()
                Me(Me.tableM_HtsB06x23.YokukiSubTotalTokiKojoKanogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokukiSubTotaYokukiKurikoshigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.YokukiSubTotaYokukiKurikoshigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokukiSubTotaYokukiKurikoshigakuNull()
                Me(Me.tableM_HtsB06x23.YokukiSubTotaYokukiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokukiTokiZenkiKurikoshigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.YokukiTokiZenkiKurikoshigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokukiTokiZenkiKurikoshigakuNull()
                Me(Me.tableM_HtsB06x23.YokukiTokiZenkiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokukiTokiTokiKojoKanogakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.YokukiTokiTokiKojoKanogakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokukiTokiTokiKojoKanogakuNull()
                Me(Me.tableM_HtsB06x23.YokukiTokiTokiKojoKanogakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokukiTokiYokukiKurikoshigakuSotoNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuSotoColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokukiTokiYokukiKurikoshigakuSotoNull()
                Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuSotoColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokukiTokiYokukiKurikoshigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokukiTokiYokukiKurikoshigakuNull()
                Me(Me.tableM_HtsB06x23.YokukiTokiYokukiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsYokukiTotalYokukiKurikoshigakuNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.YokukiTotalYokukiKurikoshigakuColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetYokukiTotalYokukiKurikoshigakuNull()
                Me(Me.tableM_HtsB06x23.YokukiTotalYokukiKurikoshigakuColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsSetsubiGaiyoNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.SetsubiGaiyoColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetSetsubiGaiyoNull()
                Me(Me.tableM_HtsB06x23.SetsubiGaiyoColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsTeikyoGaku00603KbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.TeikyoGaku00603KbnColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetTeikyoGaku00603KbnNull()
                Me(Me.tableM_HtsB06x23.TeikyoGaku00603KbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsTeikyoGaku00720KbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.TeikyoGaku00720KbnColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetTeikyoGaku00720KbnNull()
                Me(Me.tableM_HtsB06x23.TeikyoGaku00720KbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsTeikyoGaku00721KbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.TeikyoGaku00721KbnColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetTeikyoGaku00721KbnNull()
                Me(Me.tableM_HtsB06x23.TeikyoGaku00721KbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsTeikyoGaku00722KbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.TeikyoGaku00722KbnColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetTeikyoGaku00722KbnNull()
                Me(Me.tableM_HtsB06x23.TeikyoGaku00722KbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsTeikyoGaku00723KbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.TeikyoGaku00723KbnColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetTeikyoGaku00723KbnNull()
                Me(Me.tableM_HtsB06x23.TeikyoGaku00723KbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsTeikyoGakuKonzaiKbnNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.TeikyoGakuKonzaiKbnColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetTeikyoGakuKonzaiKbnNull()
                Me(Me.tableM_HtsB06x23.TeikyoGakuKonzaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsRowVersionNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.RowVersionColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetRowVersionNull()
                Me(Me.tableM_HtsB06x23.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsLastUpdateUserIDNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.LastUpdateUserIDColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetLastUpdateUserIDNull()
                Me(Me.tableM_HtsB06x23.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsLastUpdateTimeNull() As Boolean
                Return Me.IsNull(Me.tableM_HtsB06x23.LastUpdateTimeColumn.ColumnName)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetLastUpdateTimeNull()
                Me(Me.tableM_HtsB06x23.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Row event argument class
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Class M_HtsB06x23RowChangeEvent
            Inherits Global.System.EventArgs
            
            Private eventRow As M_HtsB06x23Row
            
            Private eventAction As Global.System.Data.DataRowAction
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New(ByVal row As M_HtsB06x23Row, ByVal action As Global.System.Data.DataRowAction)
                MyBase.New
                Me.eventRow = row
                Me.eventAction = action
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property Row() As M_HtsB06x23Row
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
