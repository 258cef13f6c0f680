Option Strict Off
Option Explicit On


Namespace Pap05.Hts.Data2025
Partial Public Class HtsB04Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB04Row
        Inherits Global.System.Data.DataRow
        
        Public Property TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingaku'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.TokuteiMokutekiShiharaihaitoSonkinsannyuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanKurimodoshiKampuSaigaiKessonEkikinSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanKurimodoshiKampuSaigaiKessonEkikinSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ChukanKurimodoshiKampuSaigaiKessonEkikinSogak"& _ 
                            "u' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ChukanKurimodoshiKampuSaigaiKessonEkikinShagai"& _ 
                            "Kingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ChukanKurimodoshiKampuSaigaiKessonEkikinShagai"& _ 
                            "KingakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NItenShisanJotoRiekiSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ItenShisanJotoRiekiSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ItenShisanJotoRiekiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ItenShisanJotoRiekiSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ItenShisanJotoRiekiSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ItenShisanJotoRiekiSogaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ItenShisanJotoRiekiSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NItenShisanJotoRiekiShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.ItenShisanJotoRiekiShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.ItenShisanJotoRiekiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ItenShisanJotoRiekiShagaiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.ItenShisanJotoRiekiShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'ItenShisanJotoRiekiShagaiKingaku' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.ItenShisanJotoRiekiShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotalSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SashihikiTotalSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotalSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SashihikiTotalSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SashihikiTotalSogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotalRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.SashihikiTotalRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotalRyuho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SashihikiTotalRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SashihikiTotalRyuho' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotalShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotalShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SashihikiTotalShagaiKingakuSotogaki' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotalShagaiKingakuSotogakiKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotalShagaiKingakuSotogakiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SashihikiTotalShagaiKingakuSotogakiKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuSotogakiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotalShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotalShagaiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SashihikiTotalShagaiKingaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiTotalShagaiKingakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiTotalShagaiKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'SashihikiTotalShagaiKingakuKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.SashihikiTotalShagaiKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinSonkinSannyugaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KessonKinSonkinSannyugakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSonkinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKinSonkinSannyugaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KessonKinSonkinSannyugakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KessonKinSonkinSannyugaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSonkinSannyugakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinSonkinSannyugakuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KessonKinSonkinSannyugakuShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSonkinSannyugakuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKinSonkinSannyugakuShagaiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KessonKinSonkinSannyugakuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KessonKinSonkinSannyugakuShagaiKingaku' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSonkinSannyugakuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinSashihikiTotalSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KessonKinSashihikiTotalSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSashihikiTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKinSashihikiTotalSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KessonKinSashihikiTotalSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KessonKinSashihikiTotalSogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSashihikiTotalSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinSashihikiTotalRyuho() As Object
            Get
                Return Me(Me.tableM_HtsB04.KessonKinSashihikiTotalRyuhoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSashihikiTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKinSashihikiTotalRyuho() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KessonKinSashihikiTotalRyuhoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KessonKinSashihikiTotalRyuho' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSashihikiTotalRyuhoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinSashihikiTotalShagaiKingakuSotogaki() As Object
            Get
                Return Me(Me.tableM_HtsB04.KessonKinSashihikiTotalShagaiKingakuSotogakiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSashihikiTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKinSashihikiTotalShagaiKingakuSotogaki() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KessonKinSashihikiTotalShagaiKingakuSotogakiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KessonKinSashihikiTotalShagaiKingakuSotogaki' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSashihikiTotalShagaiKingakuSotogakiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinSashihikiTotalShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KessonKinSashihikiTotalShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSashihikiTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKinSashihikiTotalShagaiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KessonKinSashihikiTotalShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KessonKinSashihikiTotalShagaiKingaku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinSashihikiTotalShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinTokiKojogakuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KessonKinTokiKojogakuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinTokiKojogakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKinTokiKojogakuSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KessonKinTokiKojogakuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KessonKinTokiKojogakuSogaku' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinTokiKojogakuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessonKinTokiKojogakuShagaiKingaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.KessonKinTokiKojogakuShagaiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinTokiKojogakuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessonKinTokiKojogakuShagaiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.KessonKinTokiKojogakuShagaiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'KessonKinTokiKojogakuShagaiKingaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.KessonKinTokiKojogakuShagaiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku() As Object
            Get
                Return Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB04' にある列 'NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogaku"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB04.NogyoJumbiKinAndNoyochiAsshukuSonkinsannyuSogakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
