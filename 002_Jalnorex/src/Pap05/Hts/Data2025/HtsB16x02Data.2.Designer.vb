Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoKimatsuKiso() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoKimatsuKisoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoKimatsuKisoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoKimatsuKiso() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoKimatsuKisoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoKimatsuKiso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoKimatsuKisoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoKimatsuTsumitate() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoKimatsuTsumitateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoKimatsuTsumitate() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoKimatsuTsumitateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoKimatsuTsumitate' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoKimatsuTsumitateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoTsumitateTorikuzushi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoTsumitateTorikuzushiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoTsumitateTorikuzushi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoTsumitateTorikuzushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoTsumitateTorikuzushi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoSashihikiKisoSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoSashihikiKisoSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoSashihikiKisoSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoSashihikiKisoSoto() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoSashihikiKisoSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoSashihikiKisoSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoSashihikiKisoSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoSashihikiKiso() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoSashihikiKisoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoSashihikiKisoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoSashihikiKiso() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoSashihikiKisoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoSashihikiKiso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoSashihikiKisoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoSonkinKeijo() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoSonkinKeijoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoSonkinKeijoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoSonkinKeijo() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoSonkinKeijoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoSonkinKeijo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoSonkinKeijoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiKurikoshiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiKurikoshiSoto() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoZenkiKurikoshiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiKurikoshi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoZenkiKurikoshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoTotal() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiKurikoshiSpecialUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialUchiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiKurikoshiSpecialUchi() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoZenkiKurikoshiSpecialUchi' の値は DBNull " & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialUchiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiKurikoshiSpecial() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiKurikoshiSpecial() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoZenkiKurikoshiSpecial' の値は DBNull です" & _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoZenkiKurikoshiSpecialColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoShokyakuGakuKiso() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KisoShokyakuGakuKisoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoShokyakuGakuKisoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoShokyakuGakuKiso() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KisoShokyakuGakuKisoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KisoShokyakuGakuKiso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KisoShokyakuGakuKisoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSashihikiShutoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KyuSashihikiShutokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuSashihikiShutokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSashihikiShutoku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KyuSashihikiShutokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KyuSashihikiShutoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuSashihikiShutokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku1() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku1() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KyuSanshutsuGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuZokaGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KyuZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KyuZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KyuNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuNormalShokyakuLimit() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KyuNormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KyuNormalShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuNormalPrintDelLineKbnLeft() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnLeftColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnLeftColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuNormalPrintDelLineKbnLeft() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnLeftColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KyuNormalPrintDelLineKbnLeft' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnLeftColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuNormalPrintDelLineKbnRight() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnRightColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnRightColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuNormalPrintDelLineKbnRight() As Boolean
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnRightColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KyuNormalPrintDelLineKbnRight' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuNormalPrintDelLineKbnRightColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku2() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku2() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'KyuSanshutsuGaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KyuSanshutsuGaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseimaeShokyakuGakuKakko() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseimaeShokyakuGakuKakko() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuKakkoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ChoseimaeShokyakuGakuKakko' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChoseimaeShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChoseimaeShokyakuGaku() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ChoseimaeShokyakuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ChoseimaeShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuHoshoRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.ShokyakuHoshoRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ShokyakuHoshoRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuHoshoRitsu() As Decimal
            Get
                Try 
                    Return Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsB16x02.ShokyakuHoshoRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02' にある列 'ShokyakuHoshoRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02.ShokyakuHoshoRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaiteiShutokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02.KaiteiShutokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02.KaiteiShutokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
