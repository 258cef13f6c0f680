Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsYoteiDofukenSono2JiyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsYoteiDofukenSono2JiyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsYoteiDofukenSono2JiyoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M_HtsYoteiDofukenSono2JiyoRowChangingEvent) Is Nothing) Then
                RaiseEvent M_HtsYoteiDofukenSono2JiyoRowChanging(Me, New M_HtsYoteiDofukenSono2JiyoRowChangeEvent(CType(e.Row,M_HtsYoteiDofukenSono2JiyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M_HtsYoteiDofukenSono2JiyoRowDeletedEvent) Is Nothing) Then
                RaiseEvent M_HtsYoteiDofukenSono2JiyoRowDeleted(Me, New M_HtsYoteiDofukenSono2JiyoRowChangeEvent(CType(e.Row,M_HtsYoteiDofukenSono2JiyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M_HtsYoteiDofukenSono2JiyoRowDeletingEvent) Is Nothing) Then
                RaiseEvent M_HtsYoteiDofukenSono2JiyoRowDeleting(Me, New M_HtsYoteiDofukenSono2JiyoRowChangeEvent(CType(e.Row,M_HtsYoteiDofukenSono2JiyoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveM_HtsYoteiDofukenSono2JiyoRow(ByVal row As M_HtsYoteiDofukenSono2JiyoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsYoteiDofukenSono2JiyoData = New HtsYoteiDofukenSono2JiyoData()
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
            attribute2.FixedValue = "M_HtsYoteiDofukenSono2JiyoDataTable"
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
    Partial Public Class M_HtsYoteiDofukenSono2JiyoRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsYoteiDofukenSono2Jiyo As M_HtsYoteiDofukenSono2JiyoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsYoteiDofukenSono2Jiyo = CType(Me.Table,M_HtsYoteiDofukenSono2JiyoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenCode() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenCode() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTodofukenName() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TodofukenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'TodofukenName' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.TodofukenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinzeiKobetu() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiHojinzeiKobetu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiHojinzeiKobetu' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinzeiKobetuKakko() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiHojinzeiKobetuKakko() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuKakkoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiHojinzeiKobetuKakko' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiKobetuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiHojinzeiWarigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiWarigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiHojinzeiWarigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiWarigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiHojinzeiWarigaku' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiHojinzeiWarigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiTodofukenKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTodofukenKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTodofukenKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiTodofukenKifuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTodofukenKifuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiTodofukenKifuKojoGaku' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTodofukenKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiForeignShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiForeignShotokuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiForeignShotokuKojoGaku"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiGaikokuHojinKojo() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiGaikokuHojinKojoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiGaikokuHojinKojoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiGaikokuHojinKojo() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiGaikokuHojinKojoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiGaikokuHojinKojo' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiGaikokuHojinKojoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiKasouKeiri() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiKasouKeiriColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiKasouKeiriColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiKasouKeiri() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiKasouKeiriColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiKasouKeiri' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiKasouKeiriColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiSozeiJoyaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSozeiJoyakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSozeiJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiSozeiJoyaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSozeiJoyakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiSozeiJoyaku' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSozeiJoyakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiNoufuHojinzei() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiNoufuHojinzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiNoufuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiNoufuHojinzei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiNoufuHojinzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiNoufuHojinzei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiNoufuHojinzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiNoufuHojinzeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiNoufuHojinzeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiNoufuHojinzeiKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiNoufuHojinzeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiTokubetsuTorimodoshiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTokubetsuTorimodoshiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTokubetsuTorimodoshiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZennenMeisaiTokubetsuTorimodoshiKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTokubetsuTorimodoshiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsYoteiDofukenSono2Jiyo' にある列 'ZennenMeisaiTokubetsuTorimodoshiKoj"& _ 
                            "oGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiTokubetsuTorimodoshiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZennenMeisaiSashihikiHojinzeigaku() As Object
            Get
                Return Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSashihikiHojinzeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsYoteiDofukenSono2Jiyo.ZennenMeisaiSashihikiHojinzeigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
