Option Strict Off
Option Explicit On

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiJigyonendoFrom2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiJigyonendoFrom2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiJigyon"& _ 
                            "endoFrom2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiJigyonendoTo2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiJigyonendoTo2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiJigyon"& _ 
                            "endoTo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiKojoKanogaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiKojoKanogaku2() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiKojoKanoga"& _ 
                            "ku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiChokaKoseigaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiChokaKoseigaku2() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiChokaKosei"& _ 
                            "gaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiJigyonendoFrom3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiJigyonendoFrom3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiJigyon"& _ 
                            "endoFrom3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiJigyonendoTo3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiJigyonendoTo3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiJigyon"& _ 
                            "endoTo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiKojoKanogaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiKojoKanogaku3() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiKojoKanoga"& _ 
                            "ku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiChokaKoseigaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiChokaKoseigaku3() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiChokaKosei"& _ 
                            "gaku3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiKojoKanoga"& _ 
                            "kuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuHandotaiChokaKoseig"& _ 
                            "akuZenkiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuHandotaiChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiJigyonendoFrom1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiJigyonendoFrom1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiJigyonend"& _ 
                            "oFrom1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiJigyonendoTo1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiJigyonendoTo1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiJigyonend"& _ 
                            "oTo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiKojoKanogaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiKojoKanogaku1() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiKojoKanoga"& _ 
                            "ku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiChokaKoseigaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiChokaKoseigaku1() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiChokaKosei"& _ 
                            "gaku1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiJigyonendoFrom2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiJigyonendoFrom2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiJigyonend"& _ 
                            "oFrom2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiJigyonendoTo2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiJigyonendoTo2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiJigyonend"& _ 
                            "oTo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiKojoKanogaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiKojoKanogaku2() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiKojoKanoga"& _ 
                            "ku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiChokaKoseigaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SangyoKyosoryokuTokuteiChokaKoseigaku2() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiChokaKosei"& _ 
                            "gaku2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiJigyonendoFrom3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
