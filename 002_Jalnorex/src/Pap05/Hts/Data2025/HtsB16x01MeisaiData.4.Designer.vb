Option Strict Off
Option Explicit On

Imports Framework.Data
Imports System.Xml.Serialization
Imports System
Imports System.Data
Imports System.Diagnostics
Imports Jalnorex.Pap05.Framework.Library


Namespace Pap05.Hts.Data2025
Partial Public Class HtsB16x01MeisaiData
    Inherits DataSet
    
    Partial Public Class M_HtsB16x01MeisaiRow
        Inherits DataRow
        
        Public Property Shokyakukisogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'Shokyakukisogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakukisogakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakukisogakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShokyakukisogakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShokyakukisogakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuRitsuKakko() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuRitsuKakko() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuKakkoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShokyakuRitsuKakko' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShokyakuRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShokyakuRitsu() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ShokyakuRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsuGakuKakko() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKakkoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanshutsuGakuKakko() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKakkoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SanshutsuGakuKakko' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKakkoColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsuGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanshutsuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SanshutsuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSanshutsuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SanshutsuGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'SanshutsuGakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SanshutsuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZokaRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ZokaRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ZokaRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZokaRitsu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.ZokaRitsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ZokaRitsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ZokaRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZokaGaku() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ZokaGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZokaGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.ZokaGakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ZokaGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ZokaGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZokaGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.ZokaGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ZokaGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZokaGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.ZokaGakuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'ZokaGakuKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.ZokaGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NormalShokyakuLimit() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'NormalShokyakuLimit' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNormalShokyakuLimitKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NormalShokyakuLimitKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'NormalShokyakuLimitKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.NormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiNormalShokyakuLimit() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiNormalShokyakuLimit() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiNormalShokyakuLimit' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiNormalShokyakuLimitKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiNormalShokyakuLimitKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TokiNormalShokyakuLimitKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TokiNormalShokyakuLimitKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKubunNumber() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KubunNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KubunNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KubunNumber() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.KubunNumberColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KubunNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KubunNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKubunNumberSub() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.KubunNumberSubColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KubunNumberSubColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KubunNumberSub() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.KubunNumberSubColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'KubunNumberSub' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.KubunNumberSubColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoMeisaiID() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TekiyoMeisaiIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoMeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoMeisaiID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.TekiyoMeisaiIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TekiyoMeisaiID' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoMeisaiIDColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoJo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TekiyoJoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoJoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoJo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.TekiyoJoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TekiyoJo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoJoColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoJo2() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TekiyoJo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoJo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoJo2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.TekiyoJo2Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TekiyoJo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoJo2Column.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKo() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TekiyoKoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoKoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsB16x01Meisai.TekiyoKoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TekiyoKo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoKoColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKbn() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TekiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsB16x01Meisai.TekiyoKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TekiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoJoKoShokyakuRitsu() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoJoKoShokyakuRitsu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsB16x01Meisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M_HtsB16x01Meisai' にある列 'TekiyoJoKoShokyakuRitsu' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.TekiyoJoKoShokyakuRitsuColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialShokyakuLimitSoto() As Object
            Get
                Return Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB16x01Meisai.SpecialShokyakuLimitSotoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
