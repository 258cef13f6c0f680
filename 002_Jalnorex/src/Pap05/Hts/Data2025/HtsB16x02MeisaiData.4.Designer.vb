Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x02MeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB16x02MeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property TokiNormalShokyakuLimit() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiNormalShokyakuLimit' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiNormalShokyakuLimitKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiNormalShokyakuLimitKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiNormalShokyakuLimitKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKubunNumber() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KubunNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KubunNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KubunNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.KubunNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KubunNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KubunNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKubunNumberSub() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.KubunNumberSubColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KubunNumberSubColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KubunNumberSub() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.KubunNumberSubColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'KubunNumberSub' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.KubunNumberSubColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TekiyoMeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoMeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoMeisaiID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.TekiyoMeisaiIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TekiyoMeisaiID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoMeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoJo() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TekiyoJoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoJoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoJo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.TekiyoJoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TekiyoJo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoJoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoJo2() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TekiyoJo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoJo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoJo2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.TekiyoJo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TekiyoJo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoJo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKo() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TekiyoKoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoKoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x02Meisai.TekiyoKoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TekiyoKo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoKoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TekiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.TekiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TekiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoJoKoShokyakuRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoJoKoShokyakuRitsu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB16x02Meisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TekiyoJoKoShokyakuRitsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShokyakuLimitSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialShokyakuLimitSoto() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'SpecialShokyakuLimitSoto' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialShokyakuLimit() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'SpecialShokyakuLimit' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SpecialShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiFusokuGakuUchi() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuUchiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiFusokuGakuUchi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuUchiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ZenkiFusokuGakuUchi' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuUchiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiFusokuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ZenkiFusokuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZenkiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenkiChoseiFusokuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ZenkiChoseiFusokuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZenkiChoseiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenkiChoseiFusokuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ZenkiChoseiFusokuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ZenkiChoseiFusokuGaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ZenkiChoseiFusokuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiAllShokyakuLimitTotal() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiAllShokyakuLimitTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiAllShokyakuLimitTotal' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiAllShokyakuLimitTotalKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiAllShokyakuLimitTotalKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiAllShokyakuLimitTotalKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiAllShokyakuLimitTotalKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShokyakuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiShokyakuGaku' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShokyakuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShokyakuGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'TokiShokyakuGakuKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.TokiShokyakuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShokyakuGakuFusoku() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShokyakuGakuFusoku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'SashihikiShokyakuGakuFusoku' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuFusokuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSashihikiShokyakuGakuChoka() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SashihikiShokyakuGakuChoka() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'SashihikiShokyakuGakuChoka' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.SashihikiShokyakuGakuChokaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChokaZenkiKurikoshiGakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChokaZenkiKurikoshiGakuSoto() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB16x02Meisai' にある列 'ChokaZenkiKurikoshiGakuSoto' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x02Meisai.ChokaZenkiKurikoshiGakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
