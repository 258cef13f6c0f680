Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsJigyoListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsJigyoListMeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsJigyoListMeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnMeisaiID = New Global.System.Data.DataColumn("MeisaiID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisaiID)
            Me.columnTodofukenCode = New Global.System.Data.DataColumn("TodofukenCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofukenCode)
            Me.columnTodofukenName = New Global.System.Data.DataColumn("TodofukenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofukenName)
            Me.columnJigyoNofuGaku = New Global.System.Data.DataColumn("JigyoNofuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoNofuGaku)
            Me.columnJigyoChukanNofu = New Global.System.Data.DataColumn("JigyoChukanNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoChukanNofu)
            Me.columnJigyoShinkokuNofuUp = New Global.System.Data.DataColumn("JigyoShinkokuNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShinkokuNofuUp)
            Me.columnJigyoShinkokuNofuDown = New Global.System.Data.DataColumn("JigyoShinkokuNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShinkokuNofuDown)
            Me.columnJigyoMikomiNofu = New Global.System.Data.DataColumn("JigyoMikomiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoMikomiNofu)
            Me.columnJigyoSashihikiNofuUp = New Global.System.Data.DataColumn("JigyoSashihikiNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoSashihikiNofuUp)
            Me.columnJigyoSashihikiNofuDown = New Global.System.Data.DataColumn("JigyoSashihikiNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoSashihikiNofuDown)
            Me.columnJigyoRaikiyoteiNofu = New Global.System.Data.DataColumn("JigyoRaikiyoteiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoRaikiyoteiNofu)
            Me.columnJigyoRaikiyoteiNofuKbn = New Global.System.Data.DataColumn("JigyoRaikiyoteiNofuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoRaikiyoteiNofuKbn)
            Me.columnChihohojinNofuGaku = New Global.System.Data.DataColumn("ChihohojinNofuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinNofuGaku)
            Me.columnChihohojinChukanNofu = New Global.System.Data.DataColumn("ChihohojinChukanNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinChukanNofu)
            Me.columnChihohojinShinkokuNofuUp = New Global.System.Data.DataColumn("ChihohojinShinkokuNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinShinkokuNofuUp)
            Me.columnChihohojinShinkokuNofuDown = New Global.System.Data.DataColumn("ChihohojinShinkokuNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinShinkokuNofuDown)
            Me.columnChihohojinMikomiNofu = New Global.System.Data.DataColumn("ChihohojinMikomiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinMikomiNofu)
            Me.columnChihohojinSashihikiNofuUp = New Global.System.Data.DataColumn("ChihohojinSashihikiNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinSashihikiNofuUp)
            Me.columnChihohojinSashihikiNofuDown = New Global.System.Data.DataColumn("ChihohojinSashihikiNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinSashihikiNofuDown)
            Me.columnChihohojinRaikiyoteiNofu = New Global.System.Data.DataColumn("ChihohojinRaikiyoteiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinRaikiyoteiNofu)
            Me.columnChihohojinRaikiyoteiNofuKbn = New Global.System.Data.DataColumn("ChihohojinRaikiyoteiNofuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihohojinRaikiyoteiNofuKbn)
            Me.columnHojinNofuGaku = New Global.System.Data.DataColumn("HojinNofuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinNofuGaku)
            Me.columnHojinChukanNofu = New Global.System.Data.DataColumn("HojinChukanNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinChukanNofu)
            Me.columnHojinShinkokuNofuUp = New Global.System.Data.DataColumn("HojinShinkokuNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinShinkokuNofuUp)
            Me.columnHojinShinkokuNofuDown = New Global.System.Data.DataColumn("HojinShinkokuNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinShinkokuNofuDown)
            Me.columnHojinMikomiNofu = New Global.System.Data.DataColumn("HojinMikomiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinMikomiNofu)
            Me.columnHojinSashihikiNofuUp = New Global.System.Data.DataColumn("HojinSashihikiNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinSashihikiNofuUp)
            Me.columnHojinSashihikiNofuDown = New Global.System.Data.DataColumn("HojinSashihikiNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinSashihikiNofuDown)
            Me.columnHojinRaikiyoteiNofu = New Global.System.Data.DataColumn("HojinRaikiyoteiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinRaikiyoteiNofu)
            Me.columnHojinRaikiyoteiNofuKbn = New Global.System.Data.DataColumn("HojinRaikiyoteiNofuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinRaikiyoteiNofuKbn)
            Me.columnKintoNofuGaku = New Global.System.Data.DataColumn("KintoNofuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoNofuGaku)
            Me.columnKintoChukanNofu = New Global.System.Data.DataColumn("KintoChukanNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoChukanNofu)
            Me.columnKintoShinkokuNofuUp = New Global.System.Data.DataColumn("KintoShinkokuNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoShinkokuNofuUp)
            Me.columnKintoShinkokuNofuDown = New Global.System.Data.DataColumn("KintoShinkokuNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoShinkokuNofuDown)
            Me.columnKintoMikomiNofu = New Global.System.Data.DataColumn("KintoMikomiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoMikomiNofu)
            Me.columnKintoSashihikiNofuUp = New Global.System.Data.DataColumn("KintoSashihikiNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoSashihikiNofuUp)
            Me.columnKintoSashihikiNofuDown = New Global.System.Data.DataColumn("KintoSashihikiNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoSashihikiNofuDown)
            Me.columnKintoRaikiyoteiNofu = New Global.System.Data.DataColumn("KintoRaikiyoteiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoRaikiyoteiNofu)
            Me.columnKintoRaikiyoteiNofuKbn = New Global.System.Data.DataColumn("KintoRaikiyoteiNofuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKintoRaikiyoteiNofuKbn)
            Me.columnDofuNofuGaku = New Global.System.Data.DataColumn("DofuNofuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofuNofuGaku)
            Me.columnDofuChukanNofu = New Global.System.Data.DataColumn("DofuChukanNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofuChukanNofu)
            Me.columnDofuShinkokuNofuUp = New Global.System.Data.DataColumn("DofuShinkokuNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofuShinkokuNofuUp)
            Me.columnDofuShinkokuNofuDown = New Global.System.Data.DataColumn("DofuShinkokuNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofuShinkokuNofuDown)
            Me.columnDofuMikomiNofu = New Global.System.Data.DataColumn("DofuMikomiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofuMikomiNofu)
            Me.columnDofuSashihikiNofuUp = New Global.System.Data.DataColumn("DofuSashihikiNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofuSashihikiNofuUp)
            Me.columnDofuSashihikiNofuDown = New Global.System.Data.DataColumn("DofuSashihikiNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofuSashihikiNofuDown)
            Me.columnDofuRaikiyoteiNofu = New Global.System.Data.DataColumn("DofuRaikiyoteiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofuRaikiyoteiNofu)
            Me.columnJigyoDofuNofuGaku = New Global.System.Data.DataColumn("JigyoDofuNofuGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoDofuNofuGaku)
            Me.columnJigyoDofuChukanNofu = New Global.System.Data.DataColumn("JigyoDofuChukanNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoDofuChukanNofu)
            Me.columnJigyoDofuShinkokuNofuUp = New Global.System.Data.DataColumn("JigyoDofuShinkokuNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoDofuShinkokuNofuUp)
            Me.columnJigyoDofuShinkokuNofuDown = New Global.System.Data.DataColumn("JigyoDofuShinkokuNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoDofuShinkokuNofuDown)
            Me.columnJigyoDofuMikomiNofu = New Global.System.Data.DataColumn("JigyoDofuMikomiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoDofuMikomiNofu)
            Me.columnJigyoDofuSashihikiNofuUp = New Global.System.Data.DataColumn("JigyoDofuSashihikiNofuUp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoDofuSashihikiNofuUp)
            Me.columnJigyoDofuSashihikiNofuDown = New Global.System.Data.DataColumn("JigyoDofuSashihikiNofuDown", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoDofuSashihikiNofuDown)
            Me.columnJigyoDofuRaikiyoteiNofu = New Global.System.Data.DataColumn("JigyoDofuRaikiyoteiNofu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoDofuRaikiyoteiNofu)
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
        Public Function NewM_HtsJigyoListMeisaiRow() As M_HtsJigyoListMeisaiRow
            Return CType(Me.NewRow,M_HtsJigyoListMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsJigyoListMeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsJigyoListMeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsJigyoListMeisaiRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsJigyoListMeisaiRowChanged(Me, New M_HtsJigyoListMeisaiRowChangeEvent(CType(e.Row,M_HtsJigyoListMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsJigyoListMeisaiRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsJigyoListMeisaiRowChanging(Me, New M_HtsJigyoListMeisaiRowChangeEvent(CType(e.Row,M_HtsJigyoListMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsJigyoListMeisaiRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsJigyoListMeisaiRowDeleted(Me, New M_HtsJigyoListMeisaiRowChangeEvent(CType(e.Row,M_HtsJigyoListMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsJigyoListMeisaiRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsJigyoListMeisaiRowDeleting(Me, New M_HtsJigyoListMeisaiRowChangeEvent(CType(e.Row,M_HtsJigyoListMeisaiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsJigyoListMeisaiRow(ByVal row As M_HtsJigyoListMeisaiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsJigyoListMeisaiData = New HtsJigyoListMeisaiData()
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
            attribute2.FixedValue = "M_HtsJigyoListMeisaiDataTable"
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
    Partial Public Class M_HtsJigyoListMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsJigyoListMeisai As M_HtsJigyoListMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsJigyoListMeisai = CType(Me.Table,M_HtsJigyoListMeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsJigyoListMeisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsJigyoListMeisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MeisaiID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsJigyoListMeisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.TodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsJigyoListMeisai.TodofukenCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'TodofukenCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenName() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.TodofukenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsJigyoListMeisai.TodofukenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'TodofukenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoNofuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsJigyoListMeisai.JigyoNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsJigyoListMeisai' にある列 'JigyoNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoChukanNofu() As Object
            Get
                Return Me(Me.tableM_HtsJigyoListMeisai.JigyoChukanNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsJigyoListMeisai.JigyoChukanNofuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
