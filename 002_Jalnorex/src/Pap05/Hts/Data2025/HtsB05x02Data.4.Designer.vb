Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB05x02Data
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class M_HtsB05x02DataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB05x02Row)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB05x02RowChanging As M_HtsB05x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB05x02RowChanged As M_HtsB05x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB05x02RowDeleting As M_HtsB05x02RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsB05x02RowDeleted As M_HtsB05x02RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsB05x02Row() As M_HtsB05x02Row
            Return CType(Me.NewRow,M_HtsB05x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsB05x02Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsB05x02Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsB05x02RowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsB05x02RowChanged(Me, New M_HtsB05x02RowChangeEvent(CType(e.Row,M_HtsB05x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsB05x02RowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsB05x02RowChanging(Me, New M_HtsB05x02RowChangeEvent(CType(e.Row,M_HtsB05x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsB05x02RowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsB05x02RowDeleted(Me, New M_HtsB05x02RowChangeEvent(CType(e.Row,M_HtsB05x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsB05x02RowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsB05x02RowDeleting(Me, New M_HtsB05x02RowChangeEvent(CType(e.Row,M_HtsB05x02Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsB05x02Row(ByVal row As M_HtsB05x02Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB05x02Data = New HtsB05x02Data()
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
            attribute2.FixedValue = "M_HtsB05x02DataTable"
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
    Partial Public Class M_HtsB05x02Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB05x02 As M_HtsB05x02DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB05x02 = CType(Me.Table,M_HtsB05x02DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NStr(Me(Me.tableM_HtsB05x02.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB05x02.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NInt(Me(Me.tableM_HtsB05x02.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB05x02.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1JigyoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1KishuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1KishuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1KishuMinouZeiKampu' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1KishuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1KishuMinouZei() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1KishuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KishuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1JutoTorikuzushiNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1JutoTorikuzushiNofuKampu() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1JutoTorikuzushiNofuKampu' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1JutoTorikuzushiNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1JutoTorikuzushiNofu() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1JutoTorikuzushiNofu' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1JutoTorikuzushiNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1KaribaraiKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1KaribaraiKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1KaribaraiKeiriNofuKampu' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1KaribaraiKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1KaribaraiKeiriNofu() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1KaribaraiKeiriNofu' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KaribaraiKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1SonkinKeiriNofuKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1SonkinKeiriNofuKampu() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1SonkinKeiriNofuKampu' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1SonkinKeiriNofu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1SonkinKeiriNofu() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1SonkinKeiriNofu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1SonkinKeiriNofuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1KimatsuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1KimatsuMinouZeiKampu() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiKampuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1KimatsuMinouZeiKampu' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin1KimatsuMinouZei() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin1KimatsuMinouZei() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin1KimatsuMinouZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin1KimatsuMinouZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2JigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2JigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin2JigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Hojin2JigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2JigyoNendoFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2JigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2JigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2JigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Hojin2JigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB05x02.Hojin2JigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB05x02' にある列 'Hojin2JigyoNendoTo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2JigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojin2KishuMinouZeiKampu() As Object
            Get
                Return Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiKampuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB05x02.Hojin2KishuMinouZeiKampuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
