Namespace Pap05.Hts.Data2025
Partial Public Class HtsB01Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB01Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuZeiTotal() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShotokuZeiTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuZeiTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ShotokuZeiTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShotokuZeiTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuZeiTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuKojoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ShotokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShotokuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuNonKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShotokuNonKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuNonKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuNonKojoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ShotokuNonKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShotokuNonKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuNonKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTochiJotoZei32() As Object
            Get
                Return Me(Me.tableM_HtsB01.TochiJotoZei32Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.TochiJotoZei32Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TochiJotoZei32() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.TochiJotoZei32Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'TochiJotoZei32' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.TochiJotoZei32Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTochiJotoZei322() As Object
            Get
                Return Me(Me.tableM_HtsB01.TochiJotoZei322Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.TochiJotoZei322Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TochiJotoZei322() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.TochiJotoZei322Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'TochiJotoZei322' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.TochiJotoZei322Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTochiJotoZei33() As Object
            Get
                Return Me(Me.tableM_HtsB01.TochiJotoZei33Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.TochiJotoZei33Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TochiJotoZei33() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.TochiJotoZei33Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'TochiJotoZei33' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.TochiJotoZei33Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuZeiKampuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShotokuZeiKampuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuZeiKampuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuZeiKampuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ShotokuZeiKampuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShotokuZeiKampuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuZeiKampuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShotokuZeiKampuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShotokuZeiKampuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuZeiKampuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShotokuZeiKampuGakuKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB01.ShotokuZeiKampuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShotokuZeiKampuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShotokuZeiKampuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanNofuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChukanNofuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChukanNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanNofuGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ChukanNofuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChukanNofuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChukanNofuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuSeikyuZeiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB01.KampuSeikyuZeiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuSeikyuZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuSeikyuZeiSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KampuSeikyuZeiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KampuSeikyuZeiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuSeikyuZeiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuSeikyuZeiSotoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.KampuSeikyuZeiSotoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuSeikyuZeiSotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuSeikyuZeiSotoKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB01.KampuSeikyuZeiSotoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KampuSeikyuZeiSotoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuSeikyuZeiSotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuSeikyuZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.KampuSeikyuZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuSeikyuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuSeikyuZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KampuSeikyuZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KampuSeikyuZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuSeikyuZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuTotalSoto() As Object
            Get
                Return Me(Me.tableM_HtsB01.KampuTotalSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuTotalSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KampuTotalSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KampuTotalSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuTotalSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKampuTotal() As Object
            Get
                Return Me(Me.tableM_HtsB01.KampuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KampuTotal() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KampuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KampuTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KampuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiNofuZeiTenkiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShuseiNofuZeiTenkiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiTenkiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuseiNofuZeiTenkiSoto() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ShuseiNofuZeiTenkiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShuseiNofuZeiTenkiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiTenkiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShuseiNofuZeiTenki() As Object
            Get
                Return Me(Me.tableM_HtsB01.ShuseiNofuZeiTenkiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiTenkiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShuseiNofuZeiTenki() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ShuseiNofuZeiTenkiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ShuseiNofuZeiTenki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ShuseiNofuZeiTenkiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonTokiKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsB01.KessonTokiKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.KessonTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonTokiKojoGaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.KessonTokiKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'KessonTokiKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.KessonTokiKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshiKesson() As Object
            Get
                Return Me(Me.tableM_HtsB01.YokukiKurikoshiKessonColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.YokukiKurikoshiKessonColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiKurikoshiKesson() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.YokukiKurikoshiKessonColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'YokukiKurikoshiKesson' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.YokukiKurikoshiKessonColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokukiKurikoshiKessonKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.YokukiKurikoshiKessonKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.YokukiKurikoshiKessonKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokukiKurikoshiKessonKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB01.YokukiKurikoshiKessonKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'YokukiKurikoshiKessonKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.YokukiKurikoshiKessonKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKijunHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoKijunHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKijunHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoKijunHojinZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKijunHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKijunHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKijunHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKijunHojinZeiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoKijunHojinZeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKijunHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoKijunHojinZeiKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB01.ChihoKijunHojinZeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKijunHojinZeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKijunHojinZeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKijunRyuhoHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoKijunRyuhoHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKijunRyuhoHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoKijunRyuhoHojinZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKijunRyuhoHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKijunRyuhoHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKijunRyuhoHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChihoKazeiHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsB01.ChihoKazeiHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKazeiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoKazeiHojinZei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB01.ChihoKazeiHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB01' にある列 'ChihoKazeiHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB01.ChihoKazeiHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
