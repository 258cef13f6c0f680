Namespace Pap05.Hts.Data2025
Partial Public Class HtsC07x02x01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC07x02x01DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsC07x02x01Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKojoGendogakuHojinzei = New Global.System.Data.DataColumn("KojoGendogakuHojinzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuHojinzei)
            Me.columnKojoGendogakuHojinzeiKbn = New Global.System.Data.DataColumn("KojoGendogakuHojinzeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuHojinzeiKbn)
            Me.columnKojoGendogakuChihoHojinzei = New Global.System.Data.DataColumn("KojoGendogakuChihoHojinzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuChihoHojinzei)
            Me.columnKojoGendogakuChihoHojinzeiKbn = New Global.System.Data.DataColumn("KojoGendogakuChihoHojinzeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuChihoHojinzeiKbn)
            Me.columnKojoGendogakuDofukenZei = New Global.System.Data.DataColumn("KojoGendogakuDofukenZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuDofukenZei)
            Me.columnKojoGendogakuDofukenZeiKbn = New Global.System.Data.DataColumn("KojoGendogakuDofukenZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuDofukenZeiKbn)
            Me.columnKojoGendogakuShichosonZei = New Global.System.Data.DataColumn("KojoGendogakuShichosonZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuShichosonZei)
            Me.columnKojoGendogakuShichosonZeiKbn = New Global.System.Data.DataColumn("KojoGendogakuShichosonZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuShichosonZeiKbn)
            Me.columnKojoGendogakuKei = New Global.System.Data.DataColumn("KojoGendogakuKei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuKei)
            Me.columnKojoForeignZeigaku = New Global.System.Data.DataColumn("KojoForeignZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoForeignZeigaku)
            Me.columnKojoYoyuGakuKokuzei = New Global.System.Data.DataColumn("KojoYoyuGakuKokuzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoYoyuGakuKokuzei)
            Me.columnKojoYoyuGakuDofukenZei = New Global.System.Data.DataColumn("KojoYoyuGakuDofukenZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoYoyuGakuDofukenZei)
            Me.columnKojoYoyuGakuShichosonZei = New Global.System.Data.DataColumn("KojoYoyuGakuShichosonZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoYoyuGakuShichosonZei)
            Me.columnKojoYoyuGakuKei = New Global.System.Data.DataColumn("KojoYoyuGakuKei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoYoyuGakuKei)
            Me.columnKojoGendogakuOver = New Global.System.Data.DataColumn("KojoGendogakuOver", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuOver)
            Me.columnTotalKokuzeiYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalKokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalKokuzeiYoyugakuZenkikurikoshigaku)
            Me.columnTotalKokuzeiYoyugakuTokiKasangaku = New Global.System.Data.DataColumn("TotalKokuzeiYoyugakuTokiKasangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalKokuzeiYoyugakuTokiKasangaku)
            Me.columnTotalKokuzeiYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalKokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalKokuzeiYoyugakuYokukiKurikoshigaku)
            Me.columnTotalDofukenYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalDofukenYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDofukenYoyugakuZenkikurikoshigaku)
            Me.columnTotalDofukenYoyugakuTokiKasangaku = New Global.System.Data.DataColumn("TotalDofukenYoyugakuTokiKasangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDofukenYoyugakuTokiKasangaku)
            Me.columnTotalDofukenYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalDofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDofukenYoyugakuYokukiKurikoshigaku)
            Me.columnTotalShichosonYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalShichosonYoyugakuZenkikurikoshigaku)
            Me.columnTotalShichosonYoyugakuTokiKasangaku = New Global.System.Data.DataColumn("TotalShichosonYoyugakuTokiKasangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalShichosonYoyugakuTokiKasangaku)
            Me.columnTotalShichosonYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalShichosonYoyugakuYokukiKurikoshigaku)
            Me.columnTotalYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYoyugakuZenkikurikoshigaku)
            Me.columnTotalYoyugakuTokiMinashigaku = New Global.System.Data.DataColumn("TotalYoyugakuTokiMinashigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYoyugakuTokiMinashigaku)
            Me.columnTotalYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYoyugakuYokukiKurikoshigaku)
            Me.columnTokiKokuzeiYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiKokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKokuzeiYoyugakuZenkikurikoshigaku)
            Me.columnTokiKokuzeiYoyugakuTokiKasangaku = New Global.System.Data.DataColumn("TokiKokuzeiYoyugakuTokiKasangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKokuzeiYoyugakuTokiKasangaku)
            Me.columnTokiKokuzeiYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiKokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKokuzeiYoyugakuYokukiKurikoshigaku)
            Me.columnTokiDofukenYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiDofukenYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiDofukenYoyugakuZenkikurikoshigaku)
            Me.columnTokiDofukenYoyugakuTokiKasangaku = New Global.System.Data.DataColumn("TokiDofukenYoyugakuTokiKasangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiDofukenYoyugakuTokiKasangaku)
            Me.columnTokiDofukenYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiDofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiDofukenYoyugakuYokukiKurikoshigaku)
            Me.columnTokiShichosonYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShichosonYoyugakuZenkikurikoshigaku)
            Me.columnTokiShichosonYoyugakuTokiKasangaku = New Global.System.Data.DataColumn("TokiShichosonYoyugakuTokiKasangaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShichosonYoyugakuTokiKasangaku)
            Me.columnTokiShichosonYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShichosonYoyugakuYokukiKurikoshigaku)
            Me.columnTokiKojoGendogakuOverZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiKojoGendogakuOverZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGendogakuOverZenkikurikoshigaku)
            Me.columnTokiKojoGendogakuOverTokiMinashigaku = New Global.System.Data.DataColumn("TokiKojoGendogakuOverTokiMinashigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGendogakuOverTokiMinashigaku)
            Me.columnTokiKojoGendogakuOverYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiKojoGendogakuOverYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGendogakuOverYokukiKurikoshigaku)
            Me.columnZen3nenKojoYoyuGakuKokuzei = New Global.System.Data.DataColumn("Zen3nenKojoYoyuGakuKokuzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZen3nenKojoYoyuGakuKokuzei)
            Me.columnZen3nenKojoYoyuGakuDofukenZei = New Global.System.Data.DataColumn("Zen3nenKojoYoyuGakuDofukenZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZen3nenKojoYoyuGakuDofukenZei)
            Me.columnZen3nenKojoYoyuGakuShichosonZei = New Global.System.Data.DataColumn("Zen3nenKojoYoyuGakuShichosonZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZen3nenKojoYoyuGakuShichosonZei)
            Me.columnZen3nenKojoGendogakuOverKokuzei = New Global.System.Data.DataColumn("Zen3nenKojoGendogakuOverKokuzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZen3nenKojoGendogakuOverKokuzei)
            Me.columnZen3nenKojoGendogakuOverDofukenZei = New Global.System.Data.DataColumn("Zen3nenKojoGendogakuOverDofukenZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZen3nenKojoGendogakuOverDofukenZei)
            Me.columnZen3nenKojoGendogakuOverShichosonZei = New Global.System.Data.DataColumn("Zen3nenKojoGendogakuOverShichosonZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZen3nenKojoGendogakuOverShichosonZei)
            Me.columnZen3nenKojoGendogakuOverKei = New Global.System.Data.DataColumn("Zen3nenKojoGendogakuOverKei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZen3nenKojoGendogakuOverKei)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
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
        Public Function NewM_HtsC07x02x01Row() As M_HtsC07x02x01Row
            Return CType(Me.NewRow,M_HtsC07x02x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsC07x02x01Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsC07x02x01Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsC07x02x01RowChanged(Me, New M_HtsC07x02x01RowChangeEvent(CType(e.Row,M_HtsC07x02x01Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsC07x02x01RowChanging(Me, New M_HtsC07x02x01RowChangeEvent(CType(e.Row,M_HtsC07x02x01Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsC07x02x01RowDeleted(Me, New M_HtsC07x02x01RowChangeEvent(CType(e.Row,M_HtsC07x02x01Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsC07x02x01RowDeleting(Me, New M_HtsC07x02x01RowChangeEvent(CType(e.Row,M_HtsC07x02x01Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsC07x02x01Row(ByVal row As M_HtsC07x02x01Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsC07x02x01Data = New HtsC07x02x01Data()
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
            attribute2.FixedValue = "M_HtsC07x02x01DataTable"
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
    '''Row class for M_HtsC07x02x01
    '''</summary>
    Partial Public Class M_HtsC07x02x01Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC07x02x01 As M_HtsC07x02x01DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC07x02x01 = CType(Me.Table,M_HtsC07x02x01DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC07x02x01.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC07x02x01.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuHojinzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoGendogakuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuHojinzeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02x01.KojoGendogakuHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuHojinzeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuChihoHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuChihoHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuChihoHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuChihoHojinzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC07x02x01.KojoGendogakuChihoHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuChihoHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuChihoHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuChihoHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC07x02x01.KojoGendogakuChihoHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuChihoHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuChihoHojinzeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC07x02x01.KojoGendogakuChihoHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC07x02x01' にある列 'KojoGendogakuChihoHojinzeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC07x02x01.KojoGendogakuChihoHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
