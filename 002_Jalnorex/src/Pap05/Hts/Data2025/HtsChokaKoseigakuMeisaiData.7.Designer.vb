Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KyuyoUpKojoKanogaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku7' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku7() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku7' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom8() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom8Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom8' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo8() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo8Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo8' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku8() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku8' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku8() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku8' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom9() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom9Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom9' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo9() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo9Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo9' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku9() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogaku9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku9' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku9() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku9' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoFrom10() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoFrom10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom10Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoFrom10' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoFrom10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoJigyonendoTo10() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoJigyonendoTo10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo10Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoJigyonendoTo10' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoJigyonendoTo10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogaku10() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogaku10' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoChokaKoseigaku10() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoChokaKoseigaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoChokaKoseigaku10' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoChokaKoseigaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoUpKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoUpKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoUpKojoKanogakuZenkiKei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoUpKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyuyoChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyuyoChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'KyuyoChokaKoseigakuZenkiKei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.KyuyoChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiJigyonendoFrom1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiJigyonendoFrom1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiJigyone"& _ 
                            "ndoFrom1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiJigyonendoTo1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiJigyonendoTo1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiJigyone"& _ 
                            "ndoTo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiKojoKanogaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiKojoKanogaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiKojoKanog"& _ 
                            "aku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiChokaKoseigaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiChokaKoseigaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiChokaKosei"& _ 
                            "gaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
