Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsC06x04x03Data
    Inherits DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsC06x04x03Row
        Inherits DataRow
        
        Public Property OtherDofukenCalc() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.OtherDofukenCalcColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherDofukenCalc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenCalcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherDofukenCalcKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherDofukenCalcKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherDofukenCalcKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.OtherDofukenCalcKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherDofukenCalcKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherDofukenCalcKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverNengaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverNengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverNengakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverNengaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverNengakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverNengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverNengakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverNengakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverNengakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverNengakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverNengakuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverNengakuKbn' の値は DBNull です。",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverTsukiUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverTsukiUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverTsukiUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverTsukiUp() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverTsukiUpColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverTsukiUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverTsukiUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverKuUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverKuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverKuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverKuUp() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverKuUpColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverKuUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverKuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverCalcUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverCalcUp() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcUpColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverCalcUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverCalcUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcUpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverCalcUpKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcUpKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverCalcUpKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverTsukiDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverTsukiDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverTsukiDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverTsukiDown() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverTsukiDownColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverTsukiDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverTsukiDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverKuDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverKuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverKuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverKuDown() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverKuDownColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverKuDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverKuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverCalcDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverCalcDown() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcDownColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverCalcDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialOverCalcDownKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcDownKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialOverCalcDownKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcDownKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialOverCalcDownKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialOverCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderNengaku() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderNengakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderNengakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderNengaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderNengakuColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderNengaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderNengakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderNengakuKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderNengakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderNengakuKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderNengakuKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderNengakuKbn' の値は DBNull です。",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderNengakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderTsukiUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderTsukiUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderTsukiUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderTsukiUp() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderTsukiUpColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderTsukiUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderTsukiUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderKuUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderKuUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderKuUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderKuUp() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderKuUpColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderKuUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderKuUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderCalcUp() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcUpColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcUpColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderCalcUp() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcUpColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderCalcUp' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcUpColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderCalcUpKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcUpKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderCalcUpKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcUpKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderCalcUpKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcUpKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderTsukiDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderTsukiDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderTsukiDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderTsukiDown() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderTsukiDownColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderTsukiDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderTsukiDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderKuDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderKuDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderKuDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderKuDown() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderKuDownColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderKuDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderKuDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderCalcDown() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcDownColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcDownColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderCalcDown() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcDownColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderCalcDown' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcDownColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOtherSpecialUnderCalcDownKbn() As Object
            Get
                Return Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcDownKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OtherSpecialUnderCalcDownKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcDownKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M_HtsC06x04x03' にある列 'OtherSpecialUnderCalcDownKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsC06x04x03.OtherSpecialUnderCalcDownKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
