Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02MeisaiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsB16x02MeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuNormalShokyakuLimitKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuNormalShokyakuLimitKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuNormalShokyakuLimitKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuSanshutsuGaku2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku2Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku2Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuSanshutsuGaku2Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuRitsuKakko() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuRitsuKakko() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuKakkoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShokyakuRitsuKakko' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShokyakuRitsu' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseimaeShokyakuGakuKakko() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseimaeShokyakuGakuKakko() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChoseimaeShokyakuGakuKakko' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseimaeShokyakuGakuKakkoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseimaeShokyakuGakuKakkoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChoseimaeShokyakuGakuKakkoKbn' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKakkoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseimaeShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseimaeShokyakuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChoseimaeShokyakuGaku' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseimaeShokyakuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseimaeShokyakuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChoseimaeShokyakuGakuKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChoseimaeShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHoshoRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.HoshoRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.HoshoRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HoshoRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.HoshoRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'HoshoRitsu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.HoshoRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuHoshoRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuHoshoRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShokyakuHoshoRitsu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuHoshoRitsuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuHoshoRitsuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ShokyakuHoshoRitsuKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ShokyakuHoshoRitsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaiteiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KaiteiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KaiteiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaiteiShutokuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KaiteiShutokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KaiteiShutokuGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KaiteiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaiteiShokyakuRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaiteiShokyakuRitsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KaiteiShokyakuRitsu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaiteiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaiteiShokyakuGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KaiteiShokyakuGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaiteiShokyakuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaiteiShokyakuGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KaiteiShokyakuGakuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KaiteiShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZokaRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ZokaRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZokaRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZokaRitsu() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.ZokaRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ZokaRitsu' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZokaRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZokaGaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ZokaGaku' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZokaGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ZokaGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZokaGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZokaGakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.ZokaGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ZokaGakuKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZokaGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NormalShokyakuLimit() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'NormalShokyakuLimit' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNormalShokyakuLimitKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NormalShokyakuLimitKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'NormalShokyakuLimitKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.NormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
