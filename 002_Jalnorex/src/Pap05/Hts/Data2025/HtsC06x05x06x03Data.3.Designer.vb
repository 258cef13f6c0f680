Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x05x06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x05x06x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property TekiyoSashihikiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TekiyoSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TekiyoSashihikiGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku'" & _
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TekiyoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoJigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ZenJigyoNendoJigyoNendoFrom' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoJigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ZenJigyoNendoJigyoNendoTo' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKoyoshaKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ZenJigyoNendoKoyoshaKyuyoShikyuGaku' の" & _
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKyuyoTashaShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKyuyoTashaShiharaiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ZenJigyoNendoKyuyoTashaShiharaiGaku' " & _
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKoyoAnteiJoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoAnteiJoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKoyoAnteiJoseiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoAnteiJoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ZenJigyoNendoKoyoAnteiJoseiGaku' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoSashihikiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ZenJigyoNendoSashihikiGaku' の値は D" & _
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ZenJigyoNendoKeizokuKoyoshaHikakuKyuyo" & _
                            "ShikyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'ZenJigyoNendoKeizokuKoyoshaHikakuKyuyo" & _
                            "ShikyuGakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.ZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKikanJigyoNendoFrom() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKikanJigyoNendoFrom() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoFromColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TokuteiKikanJigyoNendoFrom' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKikanJigyoNendoTo() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKikanJigyoNendoTo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoToColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TokuteiKikanJigyoNendoTo' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKoyoshaKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoshaKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKoyoshaKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoshaKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TokuteiKoyoshaKyuyoShikyuGaku' の値は" & _
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoshaKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKyuyoTashaShiharaiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TokuteiKyuyoTashaShiharaiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKyuyoTashaShiharaiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TokuteiKyuyoTashaShiharaiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TokuteiKyuyoTashaShiharaiGaku' の値は" & _
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKyuyoTashaShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKoyoAnteiJoseiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoAnteiJoseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKoyoAnteiJoseiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoAnteiJoseiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TokuteiKoyoAnteiJoseiGaku' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKoyoAnteiJoseiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiSashihikiGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TokuteiSashihikiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiSashihikiGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TokuteiSashihikiGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TokuteiSashihikiGaku' の値は DBNul" & _
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiSashihikiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKikanJigyoNendoTsukisu() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoTsukisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKikanJigyoNendoTsukisu() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoTsukisuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TokuteiKikanJigyoNendoTsukisu' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanJigyoNendoTsukisuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'TokuteiKikanKeizokuKoyoshaHikakuKyuyo" & _
                            "ShikyuGaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.TokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoshaHakenHoshuKyuyogaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHoshuKyuyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHoshuKyuyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoshaHakenHoshuKyuyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHoshuKyuyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'RodoshaHakenHoshuKyuyogaku' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHoshuKyuyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRodoshaHakenHoshuKyuyogakuTotal() As Object
            Get
                Return Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHoshuKyuyogakuTotalColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHoshuKyuyogakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RodoshaHakenHoshuKyuyogakuTotal() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHoshuKyuyogakuTotalColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x05x06x03' にある列 'RodoshaHakenHoshuKyuyogakuTotal' の値" & _
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x05x06x03.RodoshaHakenHoshuKyuyogakuTotalColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
