Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x07Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x07DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x07Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKeizokuKoyoKyuyoShikyuGaku = New Global.System.Data.DataColumn("KeizokuKoyoKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoKyuyoShikyuGaku)
            Me.columnKeizokuKoyoHikakuKyuyoShikyuGaku = New Global.System.Data.DataColumn("KeizokuKoyoHikakuKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoHikakuKyuyoShikyuGaku)
            Me.columnKimatsuShihonkinGaku = New Global.System.Data.DataColumn("KimatsuShihonkinGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuShihonkinGaku)
            Me.columnKimatsujugyoinSu = New Global.System.Data.DataColumn("KimatsujugyoinSu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsujugyoinSu)
            Me.columnKeizokuKoyoZokaRate = New Global.System.Data.DataColumn("KeizokuKoyoZokaRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoZokaRate)
            Me.columnKeizokuKoyoZokaRateKbn = New Global.System.Data.DataColumn("KeizokuKoyoZokaRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoZokaRateKbn)
            Me.columnKeizokuKoyoTekiyoYoken2 = New Global.System.Data.DataColumn("KeizokuKoyoTekiyoYoken2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoTekiyoYoken2)
            Me.columnKeizokuKoyoTekiyoYoken3 = New Global.System.Data.DataColumn("KeizokuKoyoTekiyoYoken3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeizokuKoyoTekiyoYoken3)
            Me.columnSangyoKyosoSpecialKojoHantei1 = New Global.System.Data.DataColumn("SangyoKyosoSpecialKojoHantei1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSangyoKyosoSpecialKojoHantei1)
            Me.columnTokiShokyakuSogaku = New Global.System.Data.DataColumn("TokiShokyakuSogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuSogaku)
            Me.columnTokiShokyakuSogakuSotogaku = New Global.System.Data.DataColumn("TokiShokyakuSogakuSotogaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokiShokyakuSogakuSotogaku)
            Me.columnTokuteizeigakuKojoKiteiTekiyoHantei = New Global.System.Data.DataColumn("TokuteizeigakuKojoKiteiTekiyoHantei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteizeigakuKojoKiteiTekiyoHantei)
            Me.columnKokunaisetsubiTekiyoYoken = New Global.System.Data.DataColumn("KokunaisetsubiTekiyoYoken", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKokunaisetsubiTekiyoYoken)
            Me.columnSangyoKyosoSpecialKojoHantei2 = New Global.System.Data.DataColumn("SangyoKyosoSpecialKojoHantei2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSangyoKyosoSpecialKojoHantei2)
            Me.columnKijunShotokuKingakuBunshi = New Global.System.Data.DataColumn("KijunShotokuKingakuBunshi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijunShotokuKingakuBunshi)
            Me.columnKijunShotokuKingakuBunshiKbn = New Global.System.Data.DataColumn("KijunShotokuKingakuBunshiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijunShotokuKingakuBunshiKbn)
            Me.columnKijunShotokuKingakuBunbo = New Global.System.Data.DataColumn("KijunShotokuKingakuBunbo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijunShotokuKingakuBunbo)
            Me.columnKijunShotokuKingakuBunboKbn = New Global.System.Data.DataColumn("KijunShotokuKingakuBunboKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijunShotokuKingakuBunboKbn)
            Me.columnKijunShotokuKingaku = New Global.System.Data.DataColumn("KijunShotokuKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijunShotokuKingaku)
            Me.columnKijunShotokuKingakuKbn = New Global.System.Data.DataColumn("KijunShotokuKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKijunShotokuKingakuKbn)
            Me.columnZenJigyonendoKijunShotokuKingakuKei = New Global.System.Data.DataColumn("ZenJigyonendoKijunShotokuKingakuKei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyonendoKijunShotokuKingakuKei)
            Me.columnShotokuKingakuTekiyoYoken = New Global.System.Data.DataColumn("ShotokuKingakuTekiyoYoken", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuKingakuTekiyoYoken)
            Me.columnTekiyoKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("TekiyoKoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKoyoshaKyuyoShikyuGaku)
            Me.columnTekiyoKyuyoTashaShiharaiGaku = New Global.System.Data.DataColumn("TekiyoKyuyoTashaShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKyuyoTashaShiharaiGaku)
            Me.columnTekiyoKoyoAnteiJoseiGaku = New Global.System.Data.DataColumn("TekiyoKoyoAnteiJoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKoyoAnteiJoseiGaku)
            Me.columnTekiyoSashihikiGaku = New Global.System.Data.DataColumn("TekiyoSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoSashihikiGaku)
            Me.columnTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku = New Global.System.Data.DataColumn("TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku)
            Me.columnZenJigyoNendoJigyoNendoFrom = New Global.System.Data.DataColumn("ZenJigyoNendoJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoJigyoNendoFrom)
            Me.columnZenJigyoNendoJigyoNendoTo = New Global.System.Data.DataColumn("ZenJigyoNendoJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoJigyoNendoTo)
            Me.columnZenJigyoNendoKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("ZenJigyoNendoKoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKoyoshaKyuyoShikyuGaku)
            Me.columnZenJigyoNendoKyuyoTashaShiharaiGaku = New Global.System.Data.DataColumn("ZenJigyoNendoKyuyoTashaShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKyuyoTashaShiharaiGaku)
            Me.columnZenJigyoNendoKoyoAnteiJoseiGaku = New Global.System.Data.DataColumn("ZenJigyoNendoKoyoAnteiJoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKoyoAnteiJoseiGaku)
            Me.columnZenJigyoNendoSashihikiGaku = New Global.System.Data.DataColumn("ZenJigyoNendoSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoSashihikiGaku)
            Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku = New Global.System.Data.DataColumn("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku)
            Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn = New Global.System.Data.DataColumn("ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn)
            Me.columnTokuteiKikanJigyoNendoFrom = New Global.System.Data.DataColumn("TokuteiKikanJigyoNendoFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKikanJigyoNendoFrom)
            Me.columnTokuteiKikanJigyoNendoTo = New Global.System.Data.DataColumn("TokuteiKikanJigyoNendoTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKikanJigyoNendoTo)
            Me.columnTokuteiKoyoshaKyuyoShikyuGaku = New Global.System.Data.DataColumn("TokuteiKoyoshaKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKoyoshaKyuyoShikyuGaku)
            Me.columnTokuteiKyuyoTashaShiharaiGaku = New Global.System.Data.DataColumn("TokuteiKyuyoTashaShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKyuyoTashaShiharaiGaku)
            Me.columnTokuteiKoyoAnteiJoseiGaku = New Global.System.Data.DataColumn("TokuteiKoyoAnteiJoseiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKoyoAnteiJoseiGaku)
            Me.columnTokuteiSashihikiGaku = New Global.System.Data.DataColumn("TokuteiSashihikiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiSashihikiGaku)
            Me.columnTokuteiKikanJigyoNendoTsukisu = New Global.System.Data.DataColumn("TokuteiKikanJigyoNendoTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKikanJigyoNendoTsukisu)
            Me.columnTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku = New Global.System.Data.DataColumn("TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku)
            Me.columnSonEkiGenkaShokyakuhi = New Global.System.Data.DataColumn("SonEkiGenkaShokyakuhi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonEkiGenkaShokyakuhi)
            Me.columnTokubetsuShokyakuJumbikinTsumitateGaku = New Global.System.Data.DataColumn("TokubetsuShokyakuJumbikinTsumitateGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokubetsuShokyakuJumbikinTsumitateGaku)
            Me.columnGenkaShokyakuhiTotal = New Global.System.Data.DataColumn("GenkaShokyakuhiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkaShokyakuhiTotal)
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
        Public Function NewM_HtsB06x07Row() As M_HtsB06x07Row
            Return CType(Me.NewRow,M_HtsB06x07Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x07Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x07Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x07RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x07RowChanged(Me, New M_HtsB06x07RowChangeEvent(CType(e.Row,M_HtsB06x07Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x07RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x07RowChanging(Me, New M_HtsB06x07RowChangeEvent(CType(e.Row,M_HtsB06x07Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x07RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x07RowDeleted(Me, New M_HtsB06x07RowChangeEvent(CType(e.Row,M_HtsB06x07Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x07RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x07RowDeleting(Me, New M_HtsB06x07RowChangeEvent(CType(e.Row,M_HtsB06x07Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x07Row(ByVal row As M_HtsB06x07Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x07Data = New HtsB06x07Data()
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
            attribute2.FixedValue = "M_HtsB06x07DataTable"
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
    Partial Public Class M_HtsB06x07Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x07 As M_HtsB06x07DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x07 = CType(Me.Table,M_HtsB06x07DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x07.JimushoIDColumn.ColumnName)),String)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x07.NaibuIDColumn.ColumnName)),Integer)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KeizokuKoyoKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KeizokuKoyoKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.KeizokuKoyoKyuyoShikyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KeizokuKoyoKyuyoShikyuGaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KeizokuKoyoKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoHikakuKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KeizokuKoyoHikakuKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KeizokuKoyoHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeizokuKoyoHikakuKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.KeizokuKoyoHikakuKyuyoShikyuGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KeizokuKoyoHikakuKyuyoShikyuGaku' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KeizokuKoyoHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuShihonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KimatsuShihonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KimatsuShihonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsuShihonkinGaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB06x07.KimatsuShihonkinGakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KimatsuShihonkinGaku' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KimatsuShihonkinGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsujugyoinSu() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KimatsujugyoinSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KimatsujugyoinSuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KimatsujugyoinSu() As Integer
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x07.KimatsujugyoinSuColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x07' にある列 'KimatsujugyoinSu' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KimatsujugyoinSuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoZokaRate() As Object
            Get
                Return Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x07.KeizokuKoyoZokaRateColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
