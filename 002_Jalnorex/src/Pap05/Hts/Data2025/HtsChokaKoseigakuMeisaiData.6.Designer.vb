Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KyuyoUpKojoKanogaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku2' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom3' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo3' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku3' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku3' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom4Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom4' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo4Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo4' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku4' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku4' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom5() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom5Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom5' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo5() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo5Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo5' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku5() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku5' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku5() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku5' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom6() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom6Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom6' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo6() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo6Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo6' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku6() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku6' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku6() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Pap05.Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku6' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom7() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom7Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom7' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo7() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo7Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo7' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku7() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku7Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
