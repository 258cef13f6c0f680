Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library

Namespace Pap05.Hts.Data2025
Partial Public Class HtsChokaKoseigakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_HtsChokaKoseigakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        '<summary>
        'SangyoKyosoryokuTokuteiJigyonendoFrom3 プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiJigyonendoFrom3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiJigyonendoFrom3"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiJigyonendoTo3 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiJigyonendoTo3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiJigyonendoTo3 プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiJigyonendoTo3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiJigyonendoTo3"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiKojoKanogaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiKojoKanogaku3 プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiKojoKanogaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiKojoKanogaku3"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku3Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiChokaKoseigaku3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiChokaKoseigaku3 プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiChokaKoseigaku3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiChokaKoseigaku3"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku3Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiJigyonendoFrom4 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiJigyonendoFrom4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom4Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiJigyonendoFrom4 プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiJigyonendoFrom4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom4Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiJigyonendoFrom4"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoFrom4Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiJigyonendoTo4 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiJigyonendoTo4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo4Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiJigyonendoTo4 プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiJigyonendoTo4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo4Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiJigyonendoTo4"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiJigyonendoTo4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiKojoKanogaku4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku4Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiKojoKanogaku4 プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiKojoKanogaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiKojoKanogaku4"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogaku4Column.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiChokaKoseigaku4() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku4Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiChokaKoseigaku4 プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiChokaKoseigaku4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiChokaKoseigaku4"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigaku4Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiKojoKanogakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiKojoKanogakuZen"& _ 
                            "kiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiKojoKanogakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property

        '<summary>
        'SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei プロパティ
        '</summary>
        Public Property SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'SangyoKyosoryokuTokuteiChokaKoseigakuZen"& _ 
                            "kiKei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.SangyoKyosoryokuTokuteiChokaKoseigakuZenkiKeiColumn.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoFrom1 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuJigyonendoFrom1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoFrom1 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuJigyonendoFrom1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuJigyonendoFrom1"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom1Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoTo1 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuJigyonendoTo1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoTo1 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuJigyonendoTo1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo1Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuJigyonendoTo1"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo1Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuTokiKojoKanogaku1 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuTokiKojoKanogaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuTokiKojoKanogaku1 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuTokiKojoKanogaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuTokiKojoKanogaku"& _ 
                            "1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku1Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuChokaKoseigaku1 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuChokaKoseigaku1() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuChokaKoseigaku1 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuChokaKoseigaku1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuChokaKoseigaku1"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku1Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoFrom2 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuJigyonendoFrom2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoFrom2 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuJigyonendoFrom2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuJigyonendoFrom2"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom2Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoTo2 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuJigyonendoTo2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoTo2 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuJigyonendoTo2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo2Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuJigyonendoTo2"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoTo2Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuTokiKojoKanogaku2 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuTokiKojoKanogaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuTokiKojoKanogaku2 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuTokiKojoKanogaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuTokiKojoKanogaku"& _ 
                            "2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuTokiKojoKanogaku2Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuChokaKoseigaku2 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuChokaKoseigaku2() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuChokaKoseigaku2 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuChokaKoseigaku2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuChokaKoseigaku2"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuChokaKoseigaku2Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoFrom3 プロパティ
        '</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFukkoSangyoKikaiShutokuJigyonendoFrom3() As Object
            Get
                Return Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property

        '<summary>
        'FukkoSangyoKikaiShutokuJigyonendoFrom3 プロパティ
        '</summary>
        Public Property FukkoSangyoKikaiShutokuJigyonendoFrom3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom3Column.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_HtsChokaKoseigakuMeisai' にある列 'FukkoSangyoKikaiShutokuJigyonendoFrom3"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_HtsChokaKoseigakuMeisai.FukkoSangyoKikaiShutokuJigyonendoFrom3Column.ColumnName) = value
            End Set
        End Property
    End Class
End Class
End Namespace
