Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x02MeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsB16x02MeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsB16x02MeisaiData = New HtsB16x02MeisaiData()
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
            attribute2.FixedValue = "M_HtsB16x02MeisaiDataTable"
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
    Partial Public Class M_HtsB16x02MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsB16x02Meisai As M_HtsB16x02MeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsB16x02Meisai = CType(Me.Table,M_HtsB16x02MeisaiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''事務所ID : テーブル 'M_HtsB16x02Meisai' にある列 'JimushoID' の制約 NOT NULL によって保護され、Null にすることはできません。値を取得するには、メソッド _
        '''NJimushoID を使用してください。
        '''</summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''内部ID : テーブル 'M_HtsB16x02Meisai' にある列 'NaibuID' の制約 NOT NULL によって保護され、Null にすることはできません。値を取得するには、メ _
        '''ソッド NNaibuID を使用してください。
        '''</summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.MeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''明細ID : テーブル 'M_HtsB16x02Meisai' にある列 'MeisaiID' の制約 NOT NULL によって保護され、Null にすることはできません。値を取得するには、メ _
        '''ソッド NMeisaiID を使用してください。
        '''</summary>
        Public Property MeisaiID() As Integer
            Get
                Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.MeisaiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.MeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInputMethodKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.InputMethodKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.InputMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''入力方法区分 : テーブル 'M_HtsB16x02Meisai' にある列 'InputMethodKbn' の値は DBNull です。
        '''</summary>
        Public Property InputMethodKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.InputMethodKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'InputMethodKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.InputMethodKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSanshutsuGakuRoundKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''期間算出額端数区分 : テーブル 'M_HtsB16x02Meisai' にある列 'TokiSanshutsuGakuRoundKbn' の値は DBNull です。
        '''</summary>
        Public Property TokiSanshutsuGakuRoundKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiSanshutsuGakuRoundKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiSanshutsuGakuRoundKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanShurui() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShisanShuruiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''資産種類 : テーブル 'M_HtsB16x02Meisai' にある列 'ShisanShurui' の値は DBNull です。
        '''</summary>
        Public Property ShisanShurui() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.ShisanShuruiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShisanShurui' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShisanShuruiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanKouzou() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShisanKouzouColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShisanKouzouColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''資産構造 : テーブル 'M_HtsB16x02Meisai' にある列 'ShisanKouzou' の値は DBNull です。
        '''</summary>
        Public Property ShisanKouzou() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.ShisanKouzouColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShisanKouzou' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShisanKouzouColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShisanSaimoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShisanSaimokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''資産細目 : テーブル 'M_HtsB16x02Meisai' にある列 'ShisanSaimoku' の値は DBNull です。
        '''</summary>
        Public Property ShisanSaimoku() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.ShisanSaimokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShisanSaimoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShisanSaimokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuDate() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShutokuDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShutokuDateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''取得年月日 : テーブル 'M_HtsB16x02Meisai' にある列 'ShutokuDate' の値は DBNull です。
        '''</summary>
        Public Property ShutokuDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x02Meisai.ShutokuDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShutokuDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShutokuDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJyogyoDate() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.JyogyoDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.JyogyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''除却年月日 : テーブル 'M_HtsB16x02Meisai' にある列 'JyogyoDate' の値は DBNull です。
        '''</summary>
        Public Property JyogyoDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsB16x02Meisai.JyogyoDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'JyogyoDate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.JyogyoDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuTsuki() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''当期処却月数 : テーブル 'M_HtsB16x02Meisai' にある列 'TokiShokyakuTsuki' の値は DBNull です。
        '''</summary>
        Public Property TokiShokyakuTsuki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiShokyakuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuTsukiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''当期処却月数区分 : テーブル 'M_HtsB16x02Meisai' にある列 'TokiShokyakuTsukiKbn' の値は DBNull です。
        '''</summary>
        Public Property TokiShokyakuTsukiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiShokyakuTsukiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuTsukiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTaiyoNensu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TaiyoNensuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TaiyoNensuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''耐用年数 : テーブル 'M_HtsB16x02Meisai' にある列 'TaiyoNensu' の値は DBNull です。
        '''</summary>
        Public Property TaiyoNensu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.TaiyoNensuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TaiyoNensu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TaiyoNensuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''取得額（外） : テーブル 'M_HtsB16x02Meisai' にある列 'ShutokuGakuSoto' の値は DBNull です。
        '''</summary>
        Public Property ShutokuGakuSoto() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShutokuGakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''取得額 : テーブル 'M_HtsB16x02Meisai' にある列 'ShutokuGaku' の値は DBNull です。
        '''</summary>
        Public Property ShutokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAsshukuTsumitateGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.AsshukuTsumitateGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.AsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''圧縮積立額 : テーブル 'M_HtsB16x02Meisai' にある列 'AsshukuTsumitateGaku' の値は DBNull です。
        '''</summary>
        Public Property AsshukuTsumitateGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.AsshukuTsumitateGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'AsshukuTsumitateGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.AsshukuTsumitateGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''差引取得額 : テーブル 'M_HtsB16x02Meisai' にある列 'SashihikiShutokuGaku' の値は DBNull です。
        '''</summary>
        Public Property SashihikiShutokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'SashihikiShutokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShutokuGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''差引取得額（内）２年定率法特例計算用
        '''</summary>
        Public Property SashihikiShutokuGakuUchi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'SashihikiShutokuGakuUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SashihikiShutokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoKimatsuKiso() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuKisoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuKisoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''期末価額基礎 : テーブル 'M_HtsB16x02Meisai' にある列 'KisoKimatsuKiso' の値は DBNull です。
        '''</summary>
        Public Property KisoKimatsuKiso() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuKisoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoKimatsuKiso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuKisoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoKimatsuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuTsumitateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''期末積増基礎 : テーブル 'M_HtsB16x02Meisai' にある列 'KisoKimatsuTsumitate' の値は DBNull です。
        '''</summary>
        Public Property KisoKimatsuTsumitate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoKimatsuTsumitate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoTsumitateTorikuzushi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoTsumitateTorikuzushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
