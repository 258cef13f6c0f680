Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB09x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB09x02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo43_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No43_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No43_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No43_2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No43_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No43_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No43_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo43_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No43_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No43_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No43_3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No43_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No43_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No43_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo43_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No43_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No43_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No43_4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No43_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No43_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No43_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo44_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No44_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No44_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No44_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No44_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No44_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No44_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo44_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No44_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No44_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No44_3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No44_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No44_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No44_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo44_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No44_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No44_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No44_4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No44_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No44_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No44_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo45_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No45_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No45_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No45_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No45_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No45_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No45_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo45_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No45_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No45_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No45_2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No45_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No45_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No45_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo45_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No45_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No45_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No45_3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No45_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No45_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No45_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo45_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No45_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No45_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No45_4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No45_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No45_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No45_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo46_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No46_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No46_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No46_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No46_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No46_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No46_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo46_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No46_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No46_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No46_2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No46_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No46_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No46_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo46_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No46_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No46_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No46_3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No46_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No46_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No46_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo46_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No46_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No46_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No46_4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No46_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No46_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No46_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo47_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No47_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No47_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No47_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No47_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No47_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No47_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo47_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No47_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No47_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No47_2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No47_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No47_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No47_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo47_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No47_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No47_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No47_3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No47_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No47_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No47_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo47_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No47_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No47_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No47_4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No47_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No47_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No47_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo48_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No48_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No48_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No48_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No48_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No48_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No48_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo48_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No48_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No48_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No48_2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No48_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No48_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No48_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo48_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No48_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No48_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No48_3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No48_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No48_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No48_3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo48_4() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No48_4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No48_4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No48_4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No48_4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No48_4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No48_4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo49_1() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No49_1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No49_1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No49_1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No49_1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No49_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No49_1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo49_2() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No49_2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No49_2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No49_2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No49_2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No49_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No49_2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo49_3() As Object
            Get
                Return Me(Me.tableM_HtsWB09x02.No49_3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No49_3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property No49_3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB09x02.No49_3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB09x02' にある列 'No49_3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB09x02.No49_3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
