Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x03DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x03Row)
        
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
            Me.columnKojoGendogakuDofukenZeiritsu = New Global.System.Data.DataColumn("KojoGendogakuDofukenZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuDofukenZeiritsu)
            Me.columnKojoGendogakuDofukenZei = New Global.System.Data.DataColumn("KojoGendogakuDofukenZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuDofukenZei)
            Me.columnKojoGendogakuDofukenZeiKbn = New Global.System.Data.DataColumn("KojoGendogakuDofukenZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuDofukenZeiKbn)
            Me.columnKojoGendogakuShichosonZeiritsu = New Global.System.Data.DataColumn("KojoGendogakuShichosonZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuShichosonZeiritsu)
            Me.columnKojoGendogakuShichosonZei = New Global.System.Data.DataColumn("KojoGendogakuShichosonZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuShichosonZei)
            Me.columnKojoGendogakuShichosonZeiKbn = New Global.System.Data.DataColumn("KojoGendogakuShichosonZeiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuShichosonZeiKbn)
            Me.columnKojoGendogakuTotal = New Global.System.Data.DataColumn("KojoGendogakuTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuTotal)
            Me.columnKojoForeignHojinZeigaku = New Global.System.Data.DataColumn("KojoForeignHojinZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoForeignHojinZeigaku)
            Me.columnKojoYoyuGakuKokuzei = New Global.System.Data.DataColumn("KojoYoyuGakuKokuzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoYoyuGakuKokuzei)
            Me.columnKojoYoyuGakuDofukenZei = New Global.System.Data.DataColumn("KojoYoyuGakuDofukenZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoYoyuGakuDofukenZei)
            Me.columnKojoYoyuGakuShichosonZei = New Global.System.Data.DataColumn("KojoYoyuGakuShichosonZei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoYoyuGakuShichosonZei)
            Me.columnKojoYoyuGaku = New Global.System.Data.DataColumn("KojoYoyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoYoyuGaku)
            Me.columnKojoGendogakuOver = New Global.System.Data.DataColumn("KojoGendogakuOver", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoGendogakuOver)
            Me.columnTotalKokuzeiYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalKokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalKokuzeiYoyugakuZenkikurikoshigaku)
            Me.columnTotalKokuzeiYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TotalKokuzeiYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalKokuzeiYoyugakuTokiShiyogaku)
            Me.columnTotalKokuzeiYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalKokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalKokuzeiYoyugakuYokukiKurikoshigaku)
            Me.columnTotalDofukenYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalDofukenYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDofukenYoyugakuZenkikurikoshigaku)
            Me.columnTotalDofukenYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TotalDofukenYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDofukenYoyugakuTokiShiyogaku)
            Me.columnTotalDofukenYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalDofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDofukenYoyugakuYokukiKurikoshigaku)
            Me.columnTotalShichosonYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalShichosonYoyugakuZenkikurikoshigaku)
            Me.columnTotalShichosonYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TotalShichosonYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalShichosonYoyugakuTokiShiyogaku)
            Me.columnTotalShichosonYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalShichosonYoyugakuYokukiKurikoshigaku)
            Me.columnTotalSubYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalSubYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSubYoyugakuZenkikurikoshigaku)
            Me.columnTotalSubYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TotalSubYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSubYoyugakuTokiShiyogaku)
            Me.columnTotalSubYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalSubYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSubYoyugakuYokukiKurikoshigaku)
            Me.columnTotalYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TotalYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYoyugakuZenkikurikoshigaku)
            Me.columnTotalYoyugakuTokiShiyogakuSoto = New Global.System.Data.DataColumn("TotalYoyugakuTokiShiyogakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYoyugakuTokiShiyogakuSoto)
            Me.columnTotalYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TotalYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYoyugakuTokiShiyogaku)
            Me.columnTotalYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TotalYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalYoyugakuYokukiKurikoshigaku)
            Me.columnTokiKokuzeiYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiKokuzeiYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKokuzeiYoyugakuZenkikurikoshigaku)
            Me.columnTokiKokuzeiYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TokiKokuzeiYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKokuzeiYoyugakuTokiShiyogaku)
            Me.columnTokiKokuzeiYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiKokuzeiYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKokuzeiYoyugakuYokukiKurikoshigaku)
            Me.columnTokiDofukenYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiDofukenYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiDofukenYoyugakuZenkikurikoshigaku)
            Me.columnTokiDofukenYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TokiDofukenYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiDofukenYoyugakuTokiShiyogaku)
            Me.columnTokiDofukenYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiDofukenYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiDofukenYoyugakuYokukiKurikoshigaku)
            Me.columnTokiShichosonYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiShichosonYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShichosonYoyugakuZenkikurikoshigaku)
            Me.columnTokiShichosonYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TokiShichosonYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShichosonYoyugakuTokiShiyogaku)
            Me.columnTokiShichosonYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiShichosonYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShichosonYoyugakuYokukiKurikoshigaku)
            Me.columnTokiSubYoyugakuZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiSubYoyugakuZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSubYoyugakuZenkikurikoshigaku)
            Me.columnTokiSubYoyugakuTokiShiyogaku = New Global.System.Data.DataColumn("TokiSubYoyugakuTokiShiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSubYoyugakuTokiShiyogaku)
            Me.columnTokiSubYoyugakuYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiSubYoyugakuYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiSubYoyugakuYokukiKurikoshigaku)
            Me.columnTokiKojoGendogakuOverZenkikurikoshigaku = New Global.System.Data.DataColumn("TokiKojoGendogakuOverZenkikurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGendogakuOverZenkikurikoshigaku)
            Me.columnTokiKojoGendogakuOverTokishiyogakuSoto = New Global.System.Data.DataColumn("TokiKojoGendogakuOverTokishiyogakuSoto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGendogakuOverTokishiyogakuSoto)
            Me.columnTokiKojoGendogakuOverTokishiyogaku = New Global.System.Data.DataColumn("TokiKojoGendogakuOverTokishiyogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGendogakuOverTokishiyogaku)
            Me.columnTokiKojoGendogakuOverYokukiKurikoshigaku = New Global.System.Data.DataColumn("TokiKojoGendogakuOverYokukiKurikoshigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiKojoGendogakuOverYokukiKurikoshigaku)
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
        Public Function NewM_HtsB06x03Row() As M_HtsB06x03Row
            Return CType(Me.NewRow,M_HtsB06x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x03Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x03Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M_HtsB06x03RowChanged(Me, New M_HtsB06x03RowChangeEvent(CType(e.Row,M_HtsB06x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M_HtsB06x03RowChanging(Me, New M_HtsB06x03RowChangeEvent(CType(e.Row,M_HtsB06x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M_HtsB06x03RowDeleted(Me, New M_HtsB06x03RowChangeEvent(CType(e.Row,M_HtsB06x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M_HtsB06x03RowDeleting(Me, New M_HtsB06x03RowChangeEvent(CType(e.Row,M_HtsB06x03Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x03Row(ByVal row As M_HtsB06x03Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x03Data = New HtsB06x03Data()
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
            attribute2.FixedValue = "M_HtsB06x03DataTable"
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
    Partial Public Class M_HtsB06x03Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x03 As M_HtsB06x03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x03 = CType(Me.Table,M_HtsB06x03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsB06x03.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsB06x03.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuHojinzei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoGendogakuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuHojinzeiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB06x03.KojoGendogakuHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuHojinzeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuChihoHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuChihoHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuChihoHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojoGendogakuChihoHojinzei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.KojoGendogakuChihoHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'KojoGendogakuChihoHojinzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuChihoHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoGendogakuChihoHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.KojoGendogakuChihoHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.KojoGendogakuChihoHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
