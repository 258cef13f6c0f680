Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsWB12x13Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsWB12x13Row
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''JimushoID列に関連付けられているデータ型は String です。
        '''</summary>
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableM_HtsWB12x13.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NaibuID列に関連付けられているデータ型は Int32 です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NaibuID列に関連付けられているデータ型は Int32 です。
        '''</summary>
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsWB12x13.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''PageNumber列に関連付けられているデータ型は Int32 です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPageNumber() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.PageNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''PageNumber列に関連付けられているデータ型は Int32 です。
        '''</summary>
        Public Property PageNumber() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableM_HtsWB12x13.PageNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.PageNumberColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No01 列に関連付けられているデータ型は String です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo01() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No01Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No01Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No01 列に関連付けられているデータ型は String です。
        '''</summary>
        Public Property No01() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_HtsWB12x13.No01Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No01' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No01Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No02 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo02() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No02Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No02Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No02 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No02() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No02Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No02' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No02Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No03 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo03() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No03Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No03Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No03 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No03() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No03Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No03' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No03Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No04 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo04() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No04Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No04Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No04 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No04() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No04Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No04' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No04Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No05 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo05() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No05Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No05Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No05 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No05() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No05Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No05' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No05Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No06 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo06() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No06Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No06Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No06 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No06() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No06Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No06' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No06Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No07 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo07() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No07Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No07Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No07 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No07() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No07Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No07' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No07Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No08 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo08() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No08Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No08Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No08 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No08() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No08Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No08' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No08Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No09 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo09() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No09Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No09Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No09 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No09() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No09Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No09' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No09Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No10 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo10() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No10Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No10 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No10Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No11 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo11() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No11Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No11 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No11Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No12 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo12() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No12Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No12 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No12Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No13 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo13() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No13Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No13 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No13Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No14 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo14() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No14Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No14 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No14() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No14Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No15 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo15() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No15Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No15 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No15() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No15Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No16 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo16() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No16Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No16Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No16 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No16() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No16Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No17 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo17() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No17Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No17Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No17 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No17() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No17Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No18 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo18() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No18Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No18Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No18 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No18() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No18Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No19 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo19() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No19Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No19Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No19 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No19() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No19Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No20 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo20() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No20Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No20Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No20 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No20() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No20Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No21 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNo21() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.No21Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No21Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''No21 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property No21() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.No21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'No21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.No21Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''M1_From 列に関連付けられているデータ型は Date です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_From() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M1_FromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_FromColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''M1_From 列に関連付けられているデータ型は Date です。
        '''</summary>
        Public Property M1_From() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB12x13.M1_FromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M1_From' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_FromColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''M1_To 列に関連付けられているデータ型は Date です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_To() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M1_ToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_ToColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''M1_To 列に関連付けられているデータ型は Date です。
        '''</summary>
        Public Property M1_To() As Date
            Get
                Try 
                    Return CDate(Me(Me.tableM_HtsWB12x13.M1_ToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M1_To' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_ToColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''M1_No22 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NM1_No22() As Object
            Get
                Return Me(Me.tableM_HtsWB12x13.M1_No22Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No22Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''M1_No22 列に関連付けられているデータ型は Decimal です。
        '''</summary>
        Public Property M1_No22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsWB12x13.M1_No22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsWB12x13' にある列 'M1_No22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsWB12x13.M1_No22Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
