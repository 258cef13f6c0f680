Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Namespace Pap05.Hts.Data2025
Partial Public Class HtsB06x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsB06x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property TotalShichosonYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuTokiShiyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalShichosonYoyugakuTokiShiyogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalShichosonYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalShichosonYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalShichosonYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalSubYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalSubYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalSubYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalSubYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalSubYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalSubYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalSubYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalSubYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalSubYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalSubYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalSubYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalSubYoyugakuTokiShiyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalSubYoyugakuTokiShiyogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalSubYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalSubYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalSubYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalSubYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalSubYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalSubYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalSubYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalSubYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalYoyugakuTokiShiyogakuSoto() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalYoyugakuTokiShiyogakuSotoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalYoyugakuTokiShiyogakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalYoyugakuTokiShiyogakuSoto() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalYoyugakuTokiShiyogakuSotoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalYoyugakuTokiShiyogakuSoto' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalYoyugakuTokiShiyogakuSotoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalYoyugakuTokiShiyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalYoyugakuTokiShiyogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTotalYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TotalYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TotalYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TotalYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TotalYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TotalYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKokuzeiYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKokuzeiYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiKokuzeiYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKokuzeiYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKokuzeiYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuTokiShiyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiKokuzeiYoyugakuTokiShiyogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiKokuzeiYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiKokuzeiYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiKokuzeiYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiKokuzeiYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiDofukenYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiDofukenYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiDofukenYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiDofukenYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiDofukenYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuTokiShiyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiDofukenYoyugakuTokiShiyogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiDofukenYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiDofukenYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiDofukenYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiDofukenYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShichosonYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShichosonYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiShichosonYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShichosonYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShichosonYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuTokiShiyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiShichosonYoyugakuTokiShiyogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiShichosonYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiShichosonYoyugakuYokukiKurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiShichosonYoyugakuYokukiKurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiShichosonYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSubYoyugakuZenkikurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiSubYoyugakuZenkikurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiSubYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSubYoyugakuZenkikurikoshigaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiSubYoyugakuZenkikurikoshigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiSubYoyugakuZenkikurikoshigaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiSubYoyugakuZenkikurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSubYoyugakuTokiShiyogaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiSubYoyugakuTokiShiyogakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiSubYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokiSubYoyugakuTokiShiyogaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsB06x03.TokiSubYoyugakuTokiShiyogakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsB06x03' にある列 'TokiSubYoyugakuTokiShiyogaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiSubYoyugakuTokiShiyogakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokiSubYoyugakuYokukiKurikoshigaku() As Object
            Get
                Return Me(Me.tableM_HtsB06x03.TokiSubYoyugakuYokukiKurikoshigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsB06x03.TokiSubYoyugakuYokukiKurikoshigakuColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
