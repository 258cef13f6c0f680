Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x02MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KisoTsumitateTorikuzushi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoTsumitateTorikuzushiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoTsumitateTorikuzushi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoTsumitateTorikuzushiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoSashihikiKisoSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoSashihikiKisoSoto() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoSashihikiKisoSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoSashihikiKiso() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoSashihikiKiso() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoSashihikiKiso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoSashihikiKisoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoSonkinKeijo() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoSonkinKeijoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoSonkinKeijoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoSonkinKeijo() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoSonkinKeijoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoSonkinKeijo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoSonkinKeijoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiKurikoshiSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiKurikoshiSoto() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoZenkiKurikoshiSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiKurikoshi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiKurikoshi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoZenkiKurikoshi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoTotal' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoTotalKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.KisoTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoTotalKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiKurikoshiSpecialUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialUchiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiKurikoshiSpecialUchi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoZenkiKurikoshiSpecialUchi' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialUchiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiKurikoshiSpecial() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiKurikoshiSpecial() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoZenkiKurikoshiSpecial' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiKurikoshiSpecialColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoZenkiChoseiKurikoshiSpecial() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoZenkiChoseiKurikoshiSpecialColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiChoseiKurikoshiSpecialColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoZenkiChoseiKurikoshiSpecial() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoZenkiChoseiKurikoshiSpecialColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoZenkiChoseiKurikoshiSpecial' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoZenkiChoseiKurikoshiSpecialColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoShokyakuGakuKiso() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoShokyakuGakuKiso() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoShokyakuGakuKiso' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKisoShokyakuGakuKisoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KisoShokyakuGakuKisoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KisoShokyakuGakuKisoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KisoShokyakuGakuKisoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSashihikiShutoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSashihikiShutoku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuSashihikiShutoku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSashihikiShutokuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSashihikiShutokuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuSashihikiShutokuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSashihikiShutokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuShokyakuRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuShokyakuRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuShokyakuRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KyuShokyakuRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuShokyakuRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku1() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuSanshutsuGaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuSanshutsuGaku1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuSanshutsuGaku1Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuSanshutsuGaku1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuSanshutsuGaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuZokaRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuZokaRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuZokaRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuZokaRitsu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.KyuZokaRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuZokaRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuZokaRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuZokaGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuZokaGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuZokaGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuZokaGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuZokaGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuNormalShokyakuLimit() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KyuNormalShokyakuLimit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KyuNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
