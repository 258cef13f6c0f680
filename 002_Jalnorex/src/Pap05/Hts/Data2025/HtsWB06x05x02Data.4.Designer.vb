Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB06x05x02Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB06x05x02Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M2_meigara() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M2_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M2_meigara() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Kanben_M2_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M2_meigara' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M2_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M2_No15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M2_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M2_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M2_No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M2_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M2_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M2_No17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M2_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M2_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M2_No18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M2_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M2_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M2_No19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M2_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M2_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M2_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M2_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M2_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M2_No21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M2_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M2_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M3_meigara() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M3_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M3_meigara() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Kanben_M3_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M3_meigara' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M3_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M3_No15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M3_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M3_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M3_No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M3_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M3_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M3_No17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M3_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M3_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M3_No18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M3_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M3_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M3_No19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M3_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M3_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M3_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M3_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M3_No21() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M3_No21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M3_No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M3_No21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M4_meigara() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M4_meigaraColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M4_meigara() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsWB06x05x02.Kanben_M4_meigaraColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M4_meigara' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_meigaraColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M4_No15() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M4_No15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M4_No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M4_No16() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M4_No16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M4_No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M4_No17() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M4_No17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M4_No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M4_No18() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M4_No18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M4_No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M4_No19() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M4_No19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M4_No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanben_M4_No20() As Object
            Get
                Return Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Kanben_M4_No20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB06x05x02' にある列 'Kanben_M4_No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB06x05x02.Kanben_M4_No20Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
