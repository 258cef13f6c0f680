Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x04MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x04MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB06x04MeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnCountryName = New Global.System.Data.DataColumn("CountryName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryName)
            Me.columnShotokuShurui = New Global.System.Data.DataColumn("ShotokuShurui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShotokuShurui)
            Me.columnZeiShumoku = New Global.System.Data.DataColumn("ZeiShumoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeiShumoku)
            Me.columnNofuKakuteibi = New Global.System.Data.DataColumn("NofuKakuteibi", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuKakuteibi)
            Me.columnGensenShinkokuFukaKbn = New Global.System.Data.DataColumn("GensenShinkokuFukaKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGensenShinkokuFukaKbn)
            Me.columnJigyoNendoCalcKikanFrom = New Global.System.Data.DataColumn("JigyoNendoCalcKikanFrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoCalcKikanFrom)
            Me.columnJigyoNendoCalcKikanTo = New Global.System.Data.DataColumn("JigyoNendoCalcKikanTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNendoCalcKikanTo)
            Me.columnYenExchangeRate = New Global.System.Data.DataColumn("YenExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYenExchangeRate)
            Me.columnNofuForeignKazeiHyojunCurrencyName = New Global.System.Data.DataColumn("NofuForeignKazeiHyojunCurrencyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuForeignKazeiHyojunCurrencyName)
            Me.columnNofuForeignKazeiHyojun = New Global.System.Data.DataColumn("NofuForeignKazeiHyojun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuForeignKazeiHyojun)
            Me.columnNofuForeignZeiritsu = New Global.System.Data.DataColumn("NofuForeignZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuForeignZeiritsu)
            Me.columnNofuForeignZeigaku = New Global.System.Data.DataColumn("NofuForeignZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuForeignZeigaku)
            Me.columnNofuForeignZeigakuKbn = New Global.System.Data.DataColumn("NofuForeignZeigakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuForeignZeigakuKbn)
            Me.columnNofuForeignZeigakuKojo = New Global.System.Data.DataColumn("NofuForeignZeigakuKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuForeignZeigakuKojo)
            Me.columnNofuForeignNofuZeigaku = New Global.System.Data.DataColumn("NofuForeignNofuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNofuForeignNofuZeigaku)
            Me.columnMinashiForeigKisoJoyaku = New Global.System.Data.DataColumn("MinashiForeigKisoJoyaku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiForeigKisoJoyaku)
            Me.columnMinashiForeignKaziHyojun = New Global.System.Data.DataColumn("MinashiForeignKaziHyojun", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiForeignKaziHyojun)
            Me.columnMinashiForeignZeiritsu = New Global.System.Data.DataColumn("MinashiForeignZeiritsu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiForeignZeiritsu)
            Me.columnMinashiForeignZeigaku = New Global.System.Data.DataColumn("MinashiForeignZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiForeignZeigaku)
            Me.columnMinashiForeignZeigakuKbn = New Global.System.Data.DataColumn("MinashiForeignZeigakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiForeignZeigakuKbn)
            Me.columnMinashiForeignZeigakuKojo = New Global.System.Data.DataColumn("MinashiForeignZeigakuKojo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiForeignZeigakuKojo)
            Me.columnMinashiForeignNofuZeigaku = New Global.System.Data.DataColumn("MinashiForeignNofuZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiForeignNofuZeigaku)
            Me.columnMinashiForeignHojinZeigaku = New Global.System.Data.DataColumn("MinashiForeignHojinZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinashiForeignHojinZeigaku)
            Me.columnKojoTaishoForeignHojinZeigaku = New Global.System.Data.DataColumn("KojoTaishoForeignHojinZeigaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignHojinZeigaku)
            Me.columnKojoTaishoForeignKojoHojinzeiGaku = New Global.System.Data.DataColumn("KojoTaishoForeignKojoHojinzeiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignKojoHojinzeiGaku)
            Me.columnKojoTaishoForeignKojoHojinzeiGakuKbn = New Global.System.Data.DataColumn("KojoTaishoForeignKojoHojinzeiGakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignKojoHojinzeiGakuKbn)
            Me.columnKojoTaishoForeignNofuUp = New Global.System.Data.DataColumn("KojoTaishoForeignNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignNofuUp)
            Me.columnKojoTaishoForeignNofuUpKbn = New Global.System.Data.DataColumn("KojoTaishoForeignNofuUpKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignNofuUpKbn)
            Me.columnKojoTaishoForeignNofuDown = New Global.System.Data.DataColumn("KojoTaishoForeignNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignNofuDown)
            Me.columnKojoTaishoForeignMinashiUp = New Global.System.Data.DataColumn("KojoTaishoForeignMinashiUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignMinashiUp)
            Me.columnKojoTaishoForeignMinashiUpKbn = New Global.System.Data.DataColumn("KojoTaishoForeignMinashiUpKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignMinashiUpKbn)
            Me.columnKojoTaishoForeignMinashiDown = New Global.System.Data.DataColumn("KojoTaishoForeignMinashiDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojoTaishoForeignMinashiDown)
            Me.columnForeignIdoNofuZogenKingaku = New Global.System.Data.DataColumn("ForeignIdoNofuZogenKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoNofuZogenKingaku)
            Me.columnForeignIdoNofuZogenKingakuCalc1Up = New Global.System.Data.DataColumn("ForeignIdoNofuZogenKingakuCalc1Up", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoNofuZogenKingakuCalc1Up)
            Me.columnForeignIdoNofuZogenKingakuCalc1UpKbn = New Global.System.Data.DataColumn("ForeignIdoNofuZogenKingakuCalc1UpKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoNofuZogenKingakuCalc1UpKbn)
            Me.columnForeignIdoNofuZogenKingakuCalc1Down = New Global.System.Data.DataColumn("ForeignIdoNofuZogenKingakuCalc1Down", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoNofuZogenKingakuCalc1Down)
            Me.columnForeignIdoNofuZogenKingakuCalc2Up = New Global.System.Data.DataColumn("ForeignIdoNofuZogenKingakuCalc2Up", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoNofuZogenKingakuCalc2Up)
            Me.columnForeignIdoNofuZogenKingakuCalc2UpKbn = New Global.System.Data.DataColumn("ForeignIdoNofuZogenKingakuCalc2UpKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoNofuZogenKingakuCalc2UpKbn)
            Me.columnForeignIdoNofuZogenKingakuCalc2Down = New Global.System.Data.DataColumn("ForeignIdoNofuZogenKingakuCalc2Down", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoNofuZogenKingakuCalc2Down)
            Me.columnForeignIdoMinashiZogenKingaku = New Global.System.Data.DataColumn("ForeignIdoMinashiZogenKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoMinashiZogenKingaku)
            Me.columnForeignIdoMinashiZogenKingakuCalc1Up = New Global.System.Data.DataColumn("ForeignIdoMinashiZogenKingakuCalc1Up", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoMinashiZogenKingakuCalc1Up)
            Me.columnForeignIdoMinashiZogenKingakuCalc1UpKbn = New Global.System.Data.DataColumn("ForeignIdoMinashiZogenKingakuCalc1UpKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoMinashiZogenKingakuCalc1UpKbn)
            Me.columnForeignIdoMinashiZogenKingakuCalc1Down = New Global.System.Data.DataColumn("ForeignIdoMinashiZogenKingakuCalc1Down", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoMinashiZogenKingakuCalc1Down)
            Me.columnForeignIdoMinashiZogenKingakuCalc2Up = New Global.System.Data.DataColumn("ForeignIdoMinashiZogenKingakuCalc2Up", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoMinashiZogenKingakuCalc2Up)
            Me.columnForeignIdoMinashiZogenKingakuCalc2UpKbn = New Global.System.Data.DataColumn("ForeignIdoMinashiZogenKingakuCalc2UpKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoMinashiZogenKingakuCalc2UpKbn)
            Me.columnForeignIdoMinashiZogenKingakuCalc2Down = New Global.System.Data.DataColumn("ForeignIdoMinashiZogenKingakuCalc2Down", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForeignIdoMinashiZogenKingakuCalc2Down)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnMeisaiID}, true))
            Me.columnJimushoID.AllowDBNull = false
            Me.columnJimushoID.MaxLength = 10
            Me.columnNaibuID.AllowDBNull = false
            Me.columnMeisaiID.AllowDBNull = false
            Me.columnCountryName.MaxLength = 26
            Me.columnShotokuShurui.MaxLength = 26
            Me.columnZeiShumoku.MaxLength = 26
            Me.columnGensenShinkokuFukaKbn.MaxLength = 1
            Me.columnNofuForeignKazeiHyojunCurrencyName.MaxLength = 20
            Me.columnMinashiForeigKisoJoyaku.MaxLength = 26
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB06x04MeisaiRow() As M_HtsB06x04MeisaiRow
            Return CType(Me.NewRow,M_HtsB06x04MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB06x04MeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB06x04MeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB06x04MeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x04MeisaiRowChanged(Me, New M_HtsB06x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB06x04MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB06x04MeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x04MeisaiRowChanging(Me, New M_HtsB06x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB06x04MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB06x04MeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x04MeisaiRowDeleted(Me, New M_HtsB06x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB06x04MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB06x04MeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB06x04MeisaiRowDeleting(Me, New M_HtsB06x04MeisaiRowChangeEvent(CType(e.Row,M_HtsB06x04MeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB06x04MeisaiRow(ByVal row As M_HtsB06x04MeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB06x04MeisaiData = New HtsB06x04MeisaiData()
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
            attribute2.FixedValue = "M_HtsB06x04MeisaiDataTable"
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
    Partial Public Class M_HtsB06x04MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB06x04Meisai As M_HtsB06x04MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB06x04Meisai = CType(Me.Table,M_HtsB06x04MeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x04Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x04Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB06x04Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCountryName() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.CountryNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.CountryNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CountryName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x04Meisai.CountryNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'CountryName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.CountryNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuShurui() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ShotokuShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ShotokuShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuShurui() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x04Meisai.ShotokuShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ShotokuShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ShotokuShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiShumoku() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.ZeiShumokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ZeiShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiShumoku() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB06x04Meisai.ZeiShumokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x04Meisai' にある列 'ZeiShumoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.ZeiShumokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuKakuteibi() As Object
            Get
                Return Me(Me.tableM_HtsB06x04Meisai.NofuKakuteibiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x04Meisai.NofuKakuteibiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
