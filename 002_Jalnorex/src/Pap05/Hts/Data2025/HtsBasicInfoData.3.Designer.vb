Namespace Pap05.Hts.Data2025
Partial Public Class HtsBasicInfoData
    Inherits Global.System.Data.DataSet

    Partial Public Class M_HtsBasicInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_HtsBasicInfoRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HtsBasicInfoData = New HtsBasicInfoData()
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
            attribute2.FixedValue = "M_HtsBasicInfoDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Partial Public Class M_HtsBasicInfoRow
        Inherits Global.System.Data.DataRow

        Private tableM_HtsBasicInfo As M_HtsBasicInfoDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsBasicInfo = CType(Me.Table, M_HtsBasicInfoDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.JimushoIDColumn.ColumnName))
            End Get

            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        Public Property NaibuID() As Integer
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsBasicInfo.NaibuIDColumn.ColumnName))
            End Get

            Set(ByVal value As Integer)
                Me(Me.tableM_HtsBasicInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHojinKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.HojinKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.HojinKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property HojinKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.HojinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'HojinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.HojinKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NShinkokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ShinkokuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property ShinkokuKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.ShinkokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ShinkokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.ShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NHiChushoHojinKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.HiChushoHojinKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.HiChushoHojinKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property HiChushoHojinKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.HiChushoHojinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'HiChushoHojinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.HiChushoHojinKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NSeisanHojinKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.SeisanHojinKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.SeisanHojinKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property SeisanHojinKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.SeisanHojinKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'SeisanHojinKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.SeisanHojinKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFutsuHojinIppanShadanKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.FutsuHojinIppanShadanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.FutsuHojinIppanShadanKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property FutsuHojinIppanShadanKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.FutsuHojinIppanShadanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'FutsuHojinIppanShadanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.FutsuHojinIppanShadanKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKoekiHojinKoekiShadanKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KoekiHojinKoekiShadanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KoekiHojinKoekiShadanKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property KoekiHojinKoekiShadanKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.KoekiHojinKoekiShadanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KoekiHojinKoekiShadanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.KoekiHojinKoekiShadanKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NKoekiHojinIppanShadanKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.KoekiHojinIppanShadanKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.KoekiHojinIppanShadanKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property KoekiHojinIppanShadanKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.KoekiHojinIppanShadanKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'KoekiHojinIppanShadanKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.KoekiHojinIppanShadanKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChukanCalcDateFrom() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ChukanCalcDateFromColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ChukanCalcDateFromColumn.ColumnName) = value
            End Set
        End Property
        Public Property ChukanCalcDateFrom() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsBasicInfo.ChukanCalcDateFromColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ChukanCalcDateFrom' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsBasicInfo.ChukanCalcDateFromColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NChukanCalcDateTo() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ChukanCalcDateToColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ChukanCalcDateToColumn.ColumnName) = value
            End Set
        End Property
        Public Property ChukanCalcDateTo() As Date
            Get
                Try
                    Return CType(Me(Me.tableM_HtsBasicInfo.ChukanCalcDateToColumn.ColumnName), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'ChukanCalcDateTo' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableM_HtsBasicInfo.ChukanCalcDateToColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NZenkikijungaku() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.ZenkikijungakuColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.ZenkikijungakuColumn.ColumnName) = value
            End Set
        End Property
        Public Property Zenkikijungaku() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsBasicInfo.ZenkikijungakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'Zenkikijungaku' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableM_HtsBasicInfo.ZenkikijungakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoNendoTsukiRoundUp() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoNendoTsukiRoundUp() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'JigyoNendoTsukiRoundUp' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoNendoTsukiRoundUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoNendoTsukiRoundUpKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'JigyoNendoTsukiRoundUpKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundUpKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoNendoTsukiRoundDown() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoNendoTsukiRoundDown() As Integer
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'JigyoNendoTsukiRoundDown' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoNendoTsukiRoundDownKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoNendoTsukiRoundDownKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'JigyoNendoTsukiRoundDownKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.JigyoNendoTsukiRoundDownKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NGyoshukbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.GyoshukbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.GyoshukbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property Gyoshukbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.GyoshukbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'Gyoshukbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.GyoshukbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property JigyoYoshikiKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.JigyoYoshikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'JigyoYoshikiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NDenkiKyokyuGyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.DenkiKyokyuGyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.DenkiKyokyuGyoKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property DenkiKyokyuGyoKbn() As Boolean
            Get
                Try
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsBasicInfo.DenkiKyokyuGyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'DenkiKyokyuGyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableM_HtsBasicInfo.DenkiKyokyuGyoKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NTekiyoJigyoBunkatsuKijunKbn() As Object
            Get
                Return Me(Me.tableM_HtsBasicInfo.TekiyoJigyoBunkatsuKijunKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableM_HtsBasicInfo.TekiyoJigyoBunkatsuKijunKbnColumn.ColumnName) = value
            End Set
        End Property
        Public Property TekiyoJigyoBunkatsuKijunKbn() As String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsBasicInfo.TekiyoJigyoBunkatsuKijunKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsBasicInfo' にある列 'TekiyoJigyoBunkatsuKijunKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsBasicInfo.TekiyoJigyoBunkatsuKijunKbnColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
