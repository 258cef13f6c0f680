Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC20MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC20MeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZei() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZeiritsu() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZeiritsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZeiMulti() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiMultiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiMultiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZeiMulti() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiMultiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZeiMulti' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiMultiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZeiritsuMulti() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuMultiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuMultiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZeiritsuMulti() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuMultiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZeiritsuMulti' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuMultiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZeiritsuMultiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuMultiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuMultiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZeiritsuMultiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuMultiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZeiritsuMultiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiritsuMultiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZeiwariGakuMulti() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZeiwariGakuMulti() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZeiwariGakuMulti' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiStandardHojinZeiwariGakuMultiKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiStandardHojinZeiwariGakuMultiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KazeiStandardHojinZeiwariGakuMultiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KazeiStandardHojinZeiwariGakuMultiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShichosonTokuteiKifuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.ShichosonTokuteiKifuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ShichosonTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShichosonTokuteiKifuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.ShichosonTokuteiKifuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'ShichosonTokuteiKifuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ShichosonTokuteiKifuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignShotokuKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.ForeignShotokuKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignShotokuKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.ForeignShotokuKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'ForeignShotokuKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ForeignShotokuKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHojinKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignHojinKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'ForeignHojinKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NForeignHojinKojoGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ForeignHojinKojoGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'ForeignHojinKojoGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.ForeignHojinKojoGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasoKeiriHojinZeiwariKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasoKeiriHojinZeiwariKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KasoKeiriHojinZeiwariKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KasoKeiriHojinZeiwariKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.SashihikiHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.SashihikiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.SashihikiHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'SashihikiHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.SashihikiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiHojinZeiwariGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiHojinZeiwariGakuUchi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KakuteiToukiHojinZeiwariGakuUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuteiToukiHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuteiToukiHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KakuteiToukiHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KakuteiToukiHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSozeiJoyakuHojinKojoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.SozeiJoyakuHojinKojoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.SozeiJoyakuHojinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SozeiJoyakuHojinKojoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.SozeiJoyakuHojinKojoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'SozeiJoyakuHojinKojoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.SozeiJoyakuHojinKojoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNofuHojinZeiwariGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.NofuHojinZeiwariGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NofuHojinZeiwariGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.NofuHojinZeiwariGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'NofuHojinZeiwariGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.NofuHojinZeiwariGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoJimushoShoyuTsuki() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintoJimushoShoyuTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoJimushoShoyuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoJimushoShoyuTsuki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC20Meisai.KintoJimushoShoyuTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintoJimushoShoyuTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoJimushoShoyuTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKintoGaku() As Object
            Get
                Return Me(Me.tableM_HtsC20Meisai.KintoGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KintoGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC20Meisai.KintoGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC20Meisai' にある列 'KintoGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC20Meisai.KintoGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
