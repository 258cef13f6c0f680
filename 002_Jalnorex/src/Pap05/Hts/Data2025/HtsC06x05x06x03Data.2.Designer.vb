Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05x06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05x06x03Row
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsC06x05x06x03 As M_HtsC06x05x06x03DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_HtsC06x05x06x03 = CType(Me.Table,M_HtsC06x05x06x03DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property JimushoID() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x06x03.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsC06x05x06x03.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NaibuID() As Int32
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x06x03.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableM_HtsC06x05x06x03.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoYoshikiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.JigyoYoshikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property JigyoYoshikiKbn() As String
            Get
                Return Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsC06x05x06x03.JigyoYoshikiKbnColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                Me(Me.tableM_HtsC06x05x06x03.JigyoYoshikiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuShihonkinGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KimatsuShihonkinGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KimatsuShihonkinGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KimatsuShihonkinGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KimatsuShihonkinGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KimatsuShihonkinGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KimatsuShihonkinGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKimatsuJughoinSu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KimatsuJughoinSuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KimatsuJughoinSuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KimatsuJughoinSu() As Int32
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x05x06x03.KimatsuJughoinSuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KimatsuJughoinSu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KimatsuJughoinSuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKahiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TekiyoKahiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKahiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property TekiyoKahiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x06x03.TekiyoKahiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TekiyoKahiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKahiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeizokuKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KeizokuKoyoshaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaHikakkuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakkuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakkuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeizokuKoyoshaHikakkuKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakkuKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KeizokuKoyoshaHikakkuKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaHikakkuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaKyuyoShikyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeizokuKoyoshaKyuyoShikyuZokaGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KeizokuKoyoshaKyuyoShikyuZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaKyuyoShikyuZokaRate() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeizokuKoyoshaKyuyoShikyuZokaRate() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KeizokuKoyoshaKyuyoShikyuZokaRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeizokuKoyoshaKyuyoShikyuZokaRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KeizokuKoyoshaKyuyoShikyuZokaRateKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KeizokuKoyoshaKyuyoShikyuZokaRateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KeizokuKoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoshaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaHikakkuKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoshaHikakkuKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaHikakkuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KoyoshaHikakkuKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoshaHikakkuKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoshaHikakkuKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaHikakkuKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoShikyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KoyoshaKyuyoShikyuZokaGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoshaKyuyoShikyuZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoShikyuZokaRate() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = value
            End Set
        End Property

        Public Property KoyoshaKyuyoShikyuZokaRate() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoshaKyuyoShikyuZokaRate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKoyoshaKyuyoShikyuZokaRateKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property KoyoshaKyuyoShikyuZokaRateKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KoyoshaKyuyoShikyuZokaRateKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KoyoshaKyuyoShikyuZokaRateKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoseiKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ChoseiKoyoshaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiHikakuKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoseiHikakuKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ChoseiHikakuKoyoshaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ChoseiHikakuKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseiKoyoshaKyuyoShikyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property ChoseiKoyoshaKyuyoShikyuZokaGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ChoseiKoyoshaKyuyoShikyuZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ChoseiKoyoshaKyuyoShikyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKojoNewKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KojoNewKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KojoNewKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KojoNewKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KojoNewKoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KojoNewKoyoshaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KojoNewKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKokunaiKoyoshaKyuyoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.KokunaiKoyoshaKyuyoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KokunaiKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property KokunaiKoyoshaKyuyoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.KokunaiKoyoshaKyuyoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'KokunaiKoyoshaKyuyoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.KokunaiKoyoshaKyuyoGakuColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
End Namespace
