Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x04x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsC06x04x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property SpecialJuOverNengakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.SpecialJuOverNengakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverNengakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverTsukiUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuOverTsukiUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverTsukiUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuOverTsukiUp() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.SpecialJuOverTsukiUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverTsukiUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverTsukiUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverKuUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuOverKuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverKuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuOverKuUp() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.SpecialJuOverKuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverKuUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverKuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverCalcUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuOverCalcUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverCalcUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverCalcUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcUpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuOverCalcUpKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcUpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverCalcUpKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverTsukiDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuOverTsukiDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverTsukiDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuOverTsukiDown() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.SpecialJuOverTsukiDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverTsukiDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverTsukiDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverKuDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuOverKuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverKuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuOverKuDown() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.SpecialJuOverKuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverKuDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverKuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverCalcDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuOverCalcDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverCalcDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuOverCalcDownKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcDownKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuOverCalcDownKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcDownKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuOverCalcDownKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuOverCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderNengaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderNengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderNengakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderNengaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderNengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderNengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderNengakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderNengakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderNengakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderNengakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderNengakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderNengakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderTsukiUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderTsukiUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderTsukiUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderTsukiUp() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderTsukiUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderTsukiUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderTsukiUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderKuUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderKuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderKuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderKuUp() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderKuUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderKuUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderKuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderCalcUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderCalcUp() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcUpColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderCalcUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderCalcUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcUpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderCalcUpKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcUpKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderCalcUpKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderTsukiDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderTsukiDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderTsukiDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderTsukiDown() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderTsukiDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderTsukiDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderTsukiDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderKuDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderKuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderKuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderKuDown() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderKuDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderKuDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderKuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderCalcDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderCalcDown() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcDownColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderCalcDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSpecialJuUnderCalcDownKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcDownKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SpecialJuUnderCalcDownKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcDownKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'SpecialJuUnderCalcDownKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.SpecialJuUnderCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherDofukenNengaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherDofukenNengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenNengakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherDofukenNengaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.OtherDofukenNengakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherDofukenNengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenNengakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherDofukenNengakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherDofukenNengakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherDofukenNengakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.OtherDofukenNengakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherDofukenNengakuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherDofukenTsuki() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherDofukenTsukiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherDofukenTsuki() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherDofukenTsukiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherDofukenTsuki' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenTsukiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherDofukenCalc() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherDofukenCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenCalcColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
