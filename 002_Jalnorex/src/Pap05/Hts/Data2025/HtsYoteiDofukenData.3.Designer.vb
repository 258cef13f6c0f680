Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsYoteiDofukenRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsYoteiDofukenRowChanging As M_HtsYoteiDofukenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsYoteiDofukenRowChanged As M_HtsYoteiDofukenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsYoteiDofukenRowDeleting As M_HtsYoteiDofukenRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event M_HtsYoteiDofukenRowDeleted As M_HtsYoteiDofukenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewM_HtsYoteiDofukenRow() As M_HtsYoteiDofukenRow
            Return CType(Me.NewRow,M_HtsYoteiDofukenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_HtsYoteiDofukenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_HtsYoteiDofukenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M_HtsYoteiDofukenRowChangedEvent) Is Nothing) Then
                RaiseEvent M_HtsYoteiDofukenRowChanged(Me, New M_HtsYoteiDofukenRowChangeEvent(CType(e.Row,M_HtsYoteiDofukenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsYoteiDofukenRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsYoteiDofukenRowChanging(Me, New M_HtsYoteiDofukenRowChangeEvent(CType(e.Row,M_HtsYoteiDofukenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsYoteiDofukenRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsYoteiDofukenRowDeleted(Me, New M_HtsYoteiDofukenRowChangeEvent(CType(e.Row,M_HtsYoteiDofukenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsYoteiDofukenRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsYoteiDofukenRowDeleting(Me, New M_HtsYoteiDofukenRowChangeEvent(CType(e.Row,M_HtsYoteiDofukenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsYoteiDofukenRow(ByVal row As M_HtsYoteiDofukenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsYoteiDofukenData = New HtsYoteiDofukenData()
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
            attribute2.FixedValue = "M_HtsYoteiDofukenDataTable"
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
    Partial Public Class M_HtsYoteiDofukenRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsYoteiDofuken As M_HtsYoteiDofukenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsYoteiDofuken = CType(Me.Table,M_HtsYoteiDofukenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsYoteiDofuken.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenCode() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.TodofukenCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TodofukenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.TodofukenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TodofukenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSeiriNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.SeiriNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.SeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeiriNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.SeiriNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'SeiriNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.SeiriNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.JimushoNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.JimushoNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'JimushoNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.JimushoNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojinNumber() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HojinNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.HojinNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HojinNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShinokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShinokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShinokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShinokuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.ShinokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShinokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShinokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuKenzeiName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuKenzeiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TeishutsuKenzeiName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTeishutsuKenzeiNameKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsuKenzeiNameKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'TeishutsuKenzeiNameKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.TeishutsuKenzeiNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEltaxChihoKokyoCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.EltaxChihoKokyoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.EltaxChihoKokyoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EltaxChihoKokyoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.EltaxChihoKokyoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'EltaxChihoKokyoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.EltaxChihoKokyoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEltaxZeimuJimushoCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.EltaxZeimuJimushoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.EltaxZeimuJimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property EltaxZeimuJimushoCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.EltaxZeimuJimushoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'EltaxZeimuJimushoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.EltaxZeimuJimushoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSheitenAddress() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.SheitenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.SheitenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SheitenAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.SheitenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'SheitenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.SheitenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSheitenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.SheitenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.SheitenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SheitenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.SheitenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'SheitenAddressJigyosyoRendo' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.SheitenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenAddressKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.ShitenAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShitenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenAddressKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsYoteiDofuken.ShitenAddressKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'ShitenAddressKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.ShitenAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddress() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HontenAddressColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HontenAddress() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.HontenAddressColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HontenAddress' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HontenAddressColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHontenAddressJigyosyoRendo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofuken.HontenAddressJigyosyoRendoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HontenAddressJigyosyoRendo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsYoteiDofuken.HontenAddressJigyosyoRendoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofuken' にある列 'HontenAddressJigyosyoRendo' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofuken.HontenAddressJigyosyoRendoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
