Namespace Pap05.Hts.Data2025
Partial Public Class HtsY06x04x03Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsY06x04x03Row
        Inherits Global.System.Data.DataRow
        
        Public Property JugyoshaTotal8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName9() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName9() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho9() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho9() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki9() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki9() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal9() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName10() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName10() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho10() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho10() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki10() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki10() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal10() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName11() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName11() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho11() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki11() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal11() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName12() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName12() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho12() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki12() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal12() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName13() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName13() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho13() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho13() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki13() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki13() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal13() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JugyoshaTotal13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsY06x04x03.JugyoshaTotal13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JugyoshaTotal13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoName14() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoName14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoName14() As String
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NStr(Me(Me.tableM_HtsY06x04x03.JimushoName14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoName14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoName14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoKasho14() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JimushoKasho14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoKasho14() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.JimushoKasho14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'JimushoKasho14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JimushoKasho14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki14() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.Tsuki14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki14() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NInt(Me(Me.tableM_HtsY06x04x03.Tsuki14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsY06x04x03' にある列 'Tsuki14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.Tsuki14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJugyoshaTotal14() As Object
            Get
                Return Me(Me.tableM_HtsY06x04x03.JugyoshaTotal14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsY06x04x03.JugyoshaTotal14Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
