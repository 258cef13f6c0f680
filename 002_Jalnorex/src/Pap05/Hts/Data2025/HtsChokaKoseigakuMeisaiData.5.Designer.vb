Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Private tableM_HtsChokaKoseigakuMeisai As M_HtsChokaKoseigakuMeisaiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuTokiKojoKanogaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuTokiKojoKanogaku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuTokiKojoKanogaku"& _ 
                            "1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuChokaKoseigaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuChokaKoseigaku1() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuChokaKoseigaku1"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuJigyonendoFrom2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuJigyonendoFrom2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuJigyonendoFro"& _ 
                            "m2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuJigyonendoTo2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuJigyonendoTo2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuJigyonendoTo2' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuTokiKojoKanogaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuTokiKojoKanogaku2() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuTokiKojoKanogaku"& _ 
                            "2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuChokaKoseigaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuChokaKoseigaku2() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuChokaKoseigaku2"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuJigyonendoFrom3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuJigyonendoFrom3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuJigyonendoFro"& _ 
                            "m3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuJigyonendoTo3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuJigyonendoTo3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuJigyonendoTo3' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuTokiKojoKanogaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuTokiKojoKanogaku3() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuTokiKojoKanogaku"& _ 
                            "3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuChokaKoseigaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuChokaKoseigaku3() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuChokaKoseigaku3"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuJigyonendoFrom4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuJigyonendoFrom4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom4Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuJigyonendoFro"& _ 
                            "m4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoFrom4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuJigyonendoTo4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuJigyonendoTo4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo4Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuJigyonendoTo4' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuJigyonendoTo4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuTokiKojoKanogaku4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuTokiKojoKanogaku4() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuTokiKojoKanogaku"& _ 
                            "4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuTokiKojoKanogaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuChokaKoseigaku4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuChokaKoseigaku4() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuChokaKoseigaku4"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuKojoKanogakuZenkiKeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuKojoKanogakuZenk"& _ 
                            "iKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOkinawaKikaishutokuChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OkinawaKikaishutokuChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigakuZenkiKeiColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'OkinawaKikaishutokuChokaKoseigakuZ"& _ 
                            "enkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.OkinawaKikaishutokuChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoJigyonendoFrom1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoJigyonendoFrom1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoJigyonendoFr"& _ 
                            "om1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoJigyonendoFrom1Kbn() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoJigyonendoFrom1Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Pap05.Framework.Library.NullReplace.NBool(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom1KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoJigyonendoFr"& _ 
                            "om1Kbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoFrom1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NChushoTokuteiKeieiKojoJigyonendoTo1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ChushoTokuteiKeieiKojoJigyonendoTo1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'ChushoTokuteiKeieiKojoJigyonendoTo1"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.ChushoTokuteiKeieiKojoJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
